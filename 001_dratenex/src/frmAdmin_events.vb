' Event handlers for an admin form whose menu items each bring up a tab page. Several handlers
' create a user control the first time, dock it into its tab and reuse it afterwards. The stop
' reason and machine lists are filled from objws web service calls that take StrCompany_id and
' StrCompany_key, and changing a selection reloads or marks the dependent lists. Most failures are
' handled the same way: logg records the message, LeaveBreadCrumbs adds a trail entry and
' bugsnagClient.Notify reports the exception. The machine assignment buttons only move KeyText
' items between the two list boxes and make no service call.
Imports dratenex.Classes
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Disables the focusable controls directly on the form and optionally logs why; any exception
    ''' while disabling is swallowed so the log call still runs.
    ''' </summary>
    Private Sub disable_form(Optional ByVal strError_text As String = "")

        Try

            ' Only the form's direct children are visited; controls inside a container are not
            ' touched one by one, but WinForms shows them as disabled once their container is
            ' disabled.
            For Each c As Control In Controls
                ' CanFocus is False for hidden or already disabled controls, so those are left as
                ' they are.
                If c.CanFocus Then c.Enabled = False
            Next

        Catch ex As Exception

        End Try

        ' Trimming means an error text of only spaces logs nothing, the same as the default empty
        ' string.
        If Trim(strError_text) <> "" Then
            logg("disable_form_admin triggered by the following error : " & vbNewLine & strError_text)
        End If

    End Sub


#Region "tsmiMachine_specific_stopreasons"


    ''' <summary>
    ''' Handles the parent menu item; it has no statements, and the tab is opened by the submenu
    ''' handler below.
    ''' </summary>
    Private Sub tsmiMachine_specific_stopreasons_Click(sender As Object, e As EventArgs) Handles tsmiMachine_specific_stopreasons.Click

    End Sub

    ''' <summary>
    ''' The tab is selected before the control is created, so a failure while creating it still
    ''' leaves the tab showing, just empty.
    ''' </summary>
    Private Sub MachinespecificStopreasonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiMachinespecific_stopreason_SMI_machine_specific_stopreasons.Click
        Dim ds As New DataSet

        Try
            tabAdmin.SelectTab(tabpMachine_specific_stop_reasons)

            ' The field is Nothing until the first click; after that the same instance is kept, so
            ' whatever it shows survives switching tabs.
            If ucAdmin_machine_specific_stop_reasons Is Nothing Then
                ucAdmin_machine_specific_stop_reasons = New ucAdmin_machine_specific_stop_reasons()
                Me.tabpMachine_specific_stop_reasons.Controls.Add(ucAdmin_machine_specific_stop_reasons)
                Me.ucAdmin_machine_specific_stop_reasons.Dock = System.Windows.Forms.DockStyle.Fill
            End If

        Catch ex As Exception
            logg("Errors occurred in tsmiMachine_specific_stopreasons_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiMachine_specific_stopreasons_Click")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' SelectedIndex is -1 when the combo is cleared or has no selection, so the list is only
    ''' refilled for a real machine; any exception here is dropped without logging.
    ''' </summary>
    Private Sub cbxAvailable_stop_reasons_machine_id_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAvailable_stop_reasons_machine_id.SelectedIndexChanged

        Try
            If cbxAvailable_stop_reasons_machine_id.SelectedIndex <> -1 Then fill_machine_stopreason_list()


        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "StopreasonsAtMachineToolStripMenuItem"

    ''' <summary>
    ''' Both the stop reason combo and the machine list are refilled on every click, so they reflect
    ''' the current service data each time the tab is opened.
    ''' </summary>
    Private Sub StopreasonsAtMachineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiMachinespecific_stopreason_SMI_stopreasons_at_machine.Click
        Try

            fill_stopreasons_list(cbxStopreasons_at_machine_stopreasons)
            fill_machine_list(lstStopreason_at_machines_machines_having_selected_stopreason)
        Catch ex As Exception
            logg("Errors occurred in frmAdmin - StopreasonsAtMachineToolStripMenuItem_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - StopreasonsAtMachineToolStripMenuItem_Click")
            bugsnagClient.Notify(ex)
        End Try

        ' Outside the Try, so the tab is still shown by name even if filling the lists failed.
        tabAdmin.SelectTab("tabpStopreason_at_machines")

    End Sub


    ''' <summary>
    ''' Clears the previous marks and asks the service which machines already have the chosen stop
    ''' reason.
    ''' </summary>
    Private Sub cbxStopreasons_at_machine_stopreasons_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxStopreasons_at_machine_stopreasons.SelectedIndexChanged
        Dim ds As New DataSet
        Dim strStop_reason_id As String = ""

        Try
            ' The first element of divide's result on ":" is used as the id, so combo items must
            ' start with the id followed by a colon, e.g. "12: Jam" gives "12"; with no selection
            ' SelectedItem is Nothing and the call throws, which the Catch reports.
            strStop_reason_id = divide(cbxStopreasons_at_machine_stopreasons.SelectedItem.ToString(), ":")(0)

            ' Old selections are removed first so machines marked for the previous stop reason
            ' don't stay highlighted.
            lstStopreason_at_machines_machines_having_selected_stopreason.SelectedItems.Clear()
            lstStopreason_at_machines_machines_having_selected_stopreason.Refresh()

            ds = objws.get_machines_with_stop_reason(StrCompany_id, StrCompany_key, strStop_reason_id)

            mark_machines_with_stop_reason(ds)


        Catch ex As Exception
            logg("Errors occurred in lstStopreason_at_machines_available_stopreasons_SelectedIndexChanged, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - lstStopreason_at_machines_available_stopreasons_SelectedIndexChanged")
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Loads and marks the stop reasons that the chosen machine already has.
    ''' </summary>
    Private Sub cbxMachine_having_stopreason_machines_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMachine_having_stopreason_machines.SelectedIndexChanged
        Dim strMachine_id As String
        Dim ds As New DataSet
        Try
            ' Leaving early on -1 keeps SelectedItem.ToString from being called on Nothing when
            ' the combo is cleared.
            If cbxMachine_having_stopreason_machines.SelectedIndex = -1 Then Exit Sub

            strMachine_id = divide(cbxMachine_having_stopreason_machines.SelectedItem.ToString(), ":")(0)
            ' An empty id, e.g. from an item text that starts with ":", skips the service call
            ' entirely.
            If strMachine_id <> "" Then
                ds = objws.fensavo_get_machine_stop_reason_list_selected_items(StrCompany_id, StrCompany_key, strMachine_id)
                mark_stopreasons_at_machine(ds)
            End If

        Catch ex As Exception
            logg("Errors occurred in cbxStopreasons_at_machine_stopreasons_SelectedIndexChanged, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxStopreasons_at_machine_stopreasons_SelectedIndexChanged")
            bugsnagClient.Notify(ex)
        End Try

    End Sub


#End Region

#Region "tabpAttention_symbols"

    Private Sub dgvAttention_symbols_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAttention_symbols.CellContentClick
        'Just empty
    End Sub

    ''' <summary>
    ''' Each click creates a new, independent window; run_mode is set before Show so the form can
    ''' read it while loading.
    ''' </summary>
    Private Sub tsmiAttention_smartgrid_Click(sender As Object, e As EventArgs) Handles tsmiAttention_smartgrid.Click
        Dim frmAdmin_smart_chart_and_grid As New frmAdmin_smart_chart_and_grid
        Try

            frmAdmin_smart_chart_and_grid.run_mode = "grid"
            frmAdmin_smart_chart_and_grid.Show()

        Catch ex As Exception
            logg("Errors occurred in tsmiAttention_smartgrid_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiAttention_smartgrid_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the day type box numeric and enables the update button only while the text is blank or
    ''' equals iLast_edited_daytype.
    ''' </summary>
    Private Sub txtDaytype_daytype_TextChanged(sender As Object, e As EventArgs)

        Try

            ' IsNumeric accepts values such as "1.5" or "-2", so only text that is not a number at
            ' all is stripped down to its digits, e.g. "3a" becomes "3".
            If Not IsNumeric(txtDaytype_daytype.Text) Then
                txtDaytype_daytype.Text = make_numeric_integer(txtDaytype_daytype.Text)
                ' Replacing Text moves the caret to the start, so it is put back at the end to let
                ' typing continue naturally.
                txtDaytype_daytype.Select(txtDaytype_daytype.Text.Length, 0)
                Exit Sub
            End If


        Catch ex As Exception

        End Try

        Try
            If Trim(txtDaytype_daytype.Text) <> "" Then
                ' Compared as Double: with iLast_edited_daytype = 3, the text "3" enables the
                ' button and "4" disables it.
                If iLast_edited_daytype <> CDbl(txtDaytype_daytype.Text) Then
                    btnDaytype_update.Enabled = False
                Else
                    btnDaytype_update.Enabled = True
                End If
            Else
                btnDaytype_update.Enabled = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds a string of only the digit characters of the input, e.g. "a1b2" gives "12"; blank or
    ''' all-space input returns "".
    ''' </summary>
    Private Function make_numeric_integer(strInput As String) As String
        Dim i As Integer = 0
        Dim strResult As String
        Try
            If Len(Trim(strInput)) = 0 Then Return ""
            Do While i < Len(strInput)
                ' Each character is tested on its own; letters, spaces, signs and decimal points
                ' are not numeric alone and are dropped.
                If IsNumeric(strInput.Substring(i, 1)) Then
                    strResult = strResult & strInput.Substring(i, 1)
                End If
                i = i + 1
            Loop
        Catch ex As Exception
            logg("Errors occurred in make_numeric_integer, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - make_numeric_integer")
            bugsnagClient.Notify(ex)
        End Try

        ' strResult starts as Nothing and concatenation treats that as empty, but input with no
        ' digits at all, such as "abc", never assigns it, so Nothing is returned.
        Return strResult

    End Function

#End Region

#Region "Smart_guide_OPC_items"

    ''' <summary>
    ''' Same create-once pattern as the other tabs: the control is created and docked only on the
    ''' first click, then the lists are emptied and reloaded before the tab is shown.
    ''' </summary>
    Private Sub tsmiSmart_guide_OPC_items_Click(sender As Object, e As EventArgs) Handles tsmiSmart_guide_OPC_items.Click
        Try

            If ucOPC_items Is Nothing Then
                ucOPC_items = New ucAssembly_instructor_OPC_items()
                Me.tabpSmart_guide_opc_items.Controls.Add(ucOPC_items)
                Me.ucOPC_items.Dock = System.Windows.Forms.DockStyle.Fill
            End If

            ' Emptying comes before loading so a reload replaces the content instead of adding to
            ' it.
            empty_smart_guide_opc_items()
            load_smart_guide_opc_items()

            tabAdmin.SelectTab(tabpSmart_guide_opc_items)

        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiSmart_guide_OPC_items_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiSmart_guide_OPC_items_Click")
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    Private Sub empty_smart_guide_opc_items()

    End Sub

    Private Sub load_smart_guide_opc_items()

    End Sub


#End Region

#Region "Smart_guide_instructions"

    ''' <summary>
    ''' Creates the instructions control on first use, then empties and reloads it before showing
    ''' its tab.
    ''' </summary>
    Private Sub tsmiSmart_guide_instructions_Click(sender As Object, e As EventArgs) Handles tsmiSmart_guide_Instructions.Click
        Try

            If ucInstructions Is Nothing Then
                ucInstructions = New ucAssembly_admin_instructions()
                Me.tabpSmart_guide_instructions.Controls.Add(ucInstructions)
                Me.ucInstructions.Dock = System.Windows.Forms.DockStyle.Fill
            End If

            empty_smart_guide_instructions()
            load_smart_guide_instructions()

            tabAdmin.SelectTab(tabpSmart_guide_instructions)

        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiSmart_guide_instructions_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiSmart_guide_instructions_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_smart_guide_instructions()

    End Sub

    Private Sub load_smart_guide_instructions()

    End Sub


#End Region

#Region "Smart_guide_parts"

    ''' <summary>
    ''' Creates the parts control on first use, then empties and reloads it before showing its tab.
    ''' </summary>
    Private Sub tsmiSmart_guide_parts_Click(sender As Object, e As EventArgs) Handles tsmiSmart_guide_parts.Click
        Try

            If ucParts Is Nothing Then
                ucParts = New ucAssembly_instructor_parts()
                Me.tabpSmart_guide_parts.Controls.Add(ucParts)
                Me.ucParts.Dock = System.Windows.Forms.DockStyle.Fill
            End If

            empty_smart_guide_parts()
            load_smart_guide_parts()

            tabAdmin.SelectTab(tabpSmart_guide_parts)

        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiSmart_guide_parts_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiSmart_guide_parts_Click")
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    Private Sub empty_smart_guide_parts()

    End Sub

    Private Sub load_smart_guide_parts()

    End Sub


#End Region


    ''' <summary>
    ''' Creates the SQL query control once and calls clear_form on every visit, so reopening the tab
    ''' shows an empty form even though the instance is reused.
    ''' </summary>
    Private Sub tsmiSQL_query_admin_Click(sender As Object, e As EventArgs) Handles tsmiBasic_SQL_query_admin.Click
        Try
            If ucSql_queries Is Nothing Then
                ' Dock is set before the control is added to the tab page, so it fills the page
                ' from the moment it appears.
                ucSql_queries = New ucSql_query_admin(-1, False)
                ucSql_queries.Dock = System.Windows.Forms.DockStyle.Fill
                Me.tabpSQL_overview.Controls.Add(ucSql_queries)
            End If

            ucSql_queries.clear_form()

            tabAdmin.SelectTab(tabpSQL_overview)


        Catch ex As Exception
            logg("Errors occurred in frmAdmin --> tsmiSQL_query_admin_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiSQL_query_admin_Click")
            bugsnagClient.Notify(ex)
        End Try


    End Sub
    ''' <summary>
    ''' Rebuilds the stop reason to machine assignment tab from scratch on each menu click.
    ''' </summary>
    Private Sub tsmiStop_reason_machines_Click(sender As Object, e As EventArgs) Handles tsmiStop_reason_machines.Click
        Try
            ' Emptying must come first because load_stop_reason_machines only appends; without it
            ' each click would add a second copy of every stop reason.
            empty_stop_reason_machines()
            load_stop_reason_machines()

            tabAdmin.SelectTab(tabpStop_reason_machines)

        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiStop_reason_machines_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiStop_reason_machines_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' All three lists are cleared so machine lists that belong to a previously chosen stop reason
    ''' don't remain visible.
    ''' </summary>
    Private Sub empty_stop_reason_machines()
        Try
            ' Clearing the combo's items fires SelectedIndexChanged with no selected item, which
            ' the handler below ignores.
            cbxStop_reason_machines.Items.Clear()
            lbxStop_reason_available_machines.Items.Clear()
            lbxStop_reason_selected_machines.Items.Clear()

        Catch ex As Exception
            logg("Exception in frmAdmin - empty_stop_reason_machines, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - empty_stop_reason_machines")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub load_stop_reason_machines()
        Dim ds As DataSet

        Try
            ds = New DataSet

            ' The DataSet is only read when ds_is_valid accepts it; otherwise the combo simply
            ' stays empty.
            ds = objws.fensavo_get_all_stop_reason_list_3_0_S(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) = True Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' And, not AndAlso, evaluates all three checks; a row is skipped if any of
                    ' record_no, stop_description or stop_code is null.
                    If Not IsDBNull(dr("record_no")) And Not IsDBNull(dr("stop_description")) And Not IsDBNull(dr("stop_code")) Then
                        ' The key is the stop reason's record number and the text is code and
                        ' description, e.g. record 7, code "S01", description "Jam" shows "S01:
                        ' Jam".
                        cbxStop_reason_machines.Items.Add(New KeyText(CInt(dr("record_no")), CStr(dr("stop_code") + ": " + dr("stop_description"))))
                    End If
                Next
            End If


        Catch ex As Exception
            logg("Exception in frmAdmin - load_stop_reason_machines, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_stop_reason_machines")
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Reloads both machine lists for the chosen stop reason using the record number carried by its
    ''' KeyText item.
    ''' </summary>
    Private Sub cbxStop_reason_machines_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxStop_reason_machines.SelectedIndexChanged
        Try
            If cbxStop_reason_machines.SelectedItem IsNot Nothing Then
                ' CType throws if the item is not a KeyText; the Catch below logs and reports
                ' that.
                Dim selectedItem As KeyText = CType(cbxStop_reason_machines.SelectedItem, KeyText)

                If selectedItem IsNot Nothing Then

                    ' Both lists are reloaded from the service, so moves made with the buttons but
                    ' not sent to the service are lost when another stop reason is chosen.
                    load_available_machines(selectedItem.Record_no)
                    load_selected_machines(selectedItem.Record_no)

                End If
            End If

        Catch ex As Exception
            logg("Exception in frmAdmin cbxStop_reason_machines_SelectedIndexChanged, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - cbxStop_reason_machines_SelectedIndexChanged")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ' load the available machines in the listbox
    Private Sub load_available_machines(record_no As Integer)
        Dim ds As DataSet

        Try
            ' Cleared first so choosing another stop reason replaces the list instead of adding to
            ' it.
            lbxStop_reason_available_machines.Items.Clear()

            ds = New DataSet

            ' Asks for the machines that don't have the stop reason with this record number.
            ds = objws.fensavo_get_machines_without_specific_stop_reason(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(ds) = True Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' Rows without record_no or object_no are skipped; the description is
                    ' optional.
                    If Not IsDBNull(dr("record_no")) And Not IsDBNull(dr("object_no")) Then
                        ' Text is object_no, plus ": " and the description only when one exists,
                        ' e.g. "M12: Press" or just "M12".
                        lbxStop_reason_available_machines.Items.Add(New KeyText(CInt(dr("record_no")), dr("object_no") + IIf(IsDBNull(dr("object_description")), "", ": " + dr("object_description"))))
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - load_available_machines, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_available_machines")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ' load the selected machines in the listbox
    Private Sub load_selected_machines(record_no As Integer)
        Dim ds As DataSet

        Try
            ' Cleared first so the list only ever shows machines for the current stop reason.
            lbxStop_reason_selected_machines.Items.Clear()

            ds = New DataSet

            ' Asks for the machines that already have the stop reason with this record number.
            ds = objws.fensavo_get_machines_with_stop_reason(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(ds) = True Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(dr("record_no")) And Not IsDBNull(dr("object_no")) Then
                        ' Built the same way as the available list, so an item keeps the same key
                        ' and text when it moves between the two boxes.
                        lbxStop_reason_selected_machines.Items.Add(New KeyText(CInt(dr("record_no")), dr("object_no") + IIf(IsDBNull(dr("object_description")), "", ": " + dr("object_description"))))
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - load_selected_machines, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_selected_machines")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the highlighted machines from the available box to the selected box after three
    ''' checks, each showing its own translated message from tlFensavo.Tl when it fails.
    ''' </summary>
    Private Sub btnStop_reason_select_machines_Click(sender As Object, e As EventArgs) Handles btnStop_reason_select_machines.Click
        Try
            'check if a stopreason is selected
            If cbxStop_reason_machines.SelectedItem IsNot Nothing Then
                'check if a valid stopreason is selected
                Dim selectedStopReason As KeyText = CType(cbxStop_reason_machines.SelectedItem, KeyText)
                ' CType on a non-null item either returns a KeyText or throws, so this check only
                ' adds a guard after the cast.
                If selectedStopReason IsNot Nothing Then
                    'check if a machine is selected
                    If lbxStop_reason_available_machines.SelectedItems.Count > 0 Then
                        ' The selection is copied first because removing items from the box while
                        ' looping over SelectedItems would change the collection being enumerated
                        ' and raise an exception.
                        Dim listOfItemsToMove As New List(Of Object)

                        For Each selectedMachine As KeyText In lbxStop_reason_available_machines.SelectedItems
                            listOfItemsToMove.Add(selectedMachine)
                        Next

                        ' Each item is removed from the available box and added at the end of the
                        ' selected box, so choosing two machines moves both in one click.
                        For Each itemToMove As KeyText In listOfItemsToMove
                            ' Remove from the 'available' listbox
                            lbxStop_reason_available_machines.Items.Remove(itemToMove)

                            ' Add to the 'selected' listbox
                            lbxStop_reason_selected_machines.Items.Add(itemToMove)

                        Next
                    Else
                        ' Shown when no machine is highlighted in the available box; the message
                        ' is built from translated text parts.
                        MsgBox(tlFensavo.Tl(2312) & " " & tlFensavo.Tl(2320) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2318))
                    End If
                Else
                    ' Handle the case where no valid stopreason is selected in the combobox
                    MsgBox(tlFensavo.Tl(2314) + "." + tlFensavo.Tl(2315), MsgBoxStyle.Information, tlFensavo.Tl(2319))
                End If
            Else
                ' Handle the case where no stopreason is selected in the combobox
                MsgBox(tlFensavo.Tl(2316) & " " & tlFensavo.Tl(2317), MsgBoxStyle.Information, tlFensavo.Tl(2319))
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - btnStop_reason_select_machines_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStop_reason_select_machines_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the select button: moves the highlighted machines from the selected box back to
    ''' the available box after the same three checks.
    ''' </summary>
    Private Sub btnStop_reason_deselect_machines_Click(sender As Object, e As EventArgs) Handles btnStop_reason_deselect_machines.Click
        Try
            'check if a stopreason is selected
            If cbxStop_reason_machines.SelectedItem IsNot Nothing Then
                'check if a valid stopreason is selected
                Dim selectedStopReason As KeyText = CType(cbxStop_reason_machines.SelectedItem, KeyText)
                If selectedStopReason IsNot Nothing Then
                    'check if a machine is selected
                    If lbxStop_reason_selected_machines.SelectedItems.Count > 0 Then
                        ' The selection is copied before moving, for the same reason as in the
                        ' select handler.
                        Dim listOfItemsToMove As New List(Of Object)

                        For Each selectedMachine As KeyText In lbxStop_reason_selected_machines.SelectedItems
                            listOfItemsToMove.Add(selectedMachine)
                        Next

                        ' The same KeyText object is added to the available box and then removed
                        ' from the selected box, so it is never in both boxes once the loop
                        ' finishes.
                        For Each itemToMove As KeyText In listOfItemsToMove
                            ' Add to the 'available' listbox
                            lbxStop_reason_available_machines.Items.Add(itemToMove)

                            ' Remove from the 'selected' listbox
                            lbxStop_reason_selected_machines.Items.Remove(itemToMove)
                        Next
                    Else
                        ' Shown when no machine is highlighted in the selected box; only the
                        ' second text part differs from the select handler's message.
                        MsgBox(tlFensavo.Tl(2312) & " " & tlFensavo.Tl(2313) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2318))
                    End If
                Else
                    ' Handle the case where no valid stopreason is selected in the combobox
                    MsgBox(tlFensavo.Tl(2314) + "." + tlFensavo.Tl(2315), MsgBoxStyle.Information, tlFensavo.Tl(2319))
                End If
            Else
                ' Handle the case where no stopreason is selected in the combobox
                MsgBox(tlFensavo.Tl(2316) & " " & tlFensavo.Tl(2317), MsgBoxStyle.Information, tlFensavo.Tl(2319))
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - btnStop_reason_deselect_machines_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStop_reason_deselect_machines_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
