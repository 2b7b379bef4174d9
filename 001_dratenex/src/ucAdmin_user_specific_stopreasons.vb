''' <summary>
''' Lets an administrator pick a user from a combo box and move stop reasons between an "available"
''' grid and a "selected" grid for that user. The constructor registers the user combo with the
''' shared data manager and requests Users data. The combo is filled when the dataLoaded event
''' reports newer Users data. Choosing a user stores its code in strUsername_from_cmb and starts a
''' background worker that fetches both lists from the admin web service; on completion each grid is
''' rebound, limited to stop_code and stop_description, given its saved layout and returned to its
''' previous focus and scroll position. The add, add-all, remove and remove-all buttons call the
''' service, post an event and reload. A reload asked for while the worker is busy is held in
''' blnReload_pending, so at most one fetch runs at a time.
''' </summary>
Public Class ucAdmin_user_specific_stopreasons
    ''' <summary>
    ''' The instance is shared through usFensavo, so its dataLoaded events reach this control as
    ''' well.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by control name, with one container per control that the data manager fills. Only the
    ''' user combo is registered here, and load_cmb registers it once.
    ''' </summary>
    Dim dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' Code of the user chosen in the combo. The worker and every button handler read it, so all of
    ''' them act on that user.
    ''' </summary>
    Dim strUsername_from_cmb As String
    ''' <summary>
    ''' Written on the worker thread and read in RunWorkerCompleted; Nothing here or in
    ''' ds_selected_stop_reasons means the last fetch failed.
    ''' </summary>
    Dim ds_available_stop_reasons As DataSet
    Dim ds_selected_stop_reasons As DataSet
    ''' <summary>
    ''' Focused row handle and top row index of the available grid, saved before rebinding and
    ''' applied again afterwards; selRow2 and topRow2 do the same for the selected grid. They are
    ''' held as strings and converted implicitly when assigned back.
    ''' </summary>
    Dim selRow As String
    Dim topRow As String
    Dim selRow2 As String
    Dim topRow2 As String
    ''' <summary>
    ''' Set when a reload is requested while the worker is busy. RunWorkerCompleted then starts a
    ''' new fetch instead of binding a result that may belong to an earlier user.
    ''' </summary>
    Dim blnReload_pending As Boolean
    ''' <summary>
    ''' restore_xml_settings uses this for captions of fields other than stop_code and
    ''' stop_description; the constructor loads its translations.
    ''' </summary>
    Dim ttTranslate As New Translate_Tables
    Private WithEvents lhUser_specific_stop_reasons_available As Layout_Handler
    Private WithEvents lhUser_specific_stop_reasons_selected As Layout_Handler
    Public Sub New()
        InitializeComponent()
        translate()
        load_cmb()
        ttTranslate.load_translation()

        ' The two handlers differ only in their grid and function_name. restore_xml_settings calls
        ' load_settings on the handler passed in with each grid.
        lhUser_specific_stop_reasons_available = New Layout_Handler(gcAvailable_user_specific_stop_reasons)
        lhUser_specific_stop_reasons_available.Owner = usFensavo.Username
        lhUser_specific_stop_reasons_available.function_name = "UserSpecificStopReasonAvailabe"
        lhUser_specific_stop_reasons_available.custom_overview_menu_name = "table"
        lhUser_specific_stop_reasons_available.Layout_user_level_requirement = 9

        lhUser_specific_stop_reasons_selected = New Layout_Handler(gcSelected_user_specific_stop_reasons)
        lhUser_specific_stop_reasons_selected.Owner = usFensavo.Username
        lhUser_specific_stop_reasons_selected.function_name = "UserSpecificStopReasonSelected"
        lhUser_specific_stop_reasons_selected.custom_overview_menu_name = "table"
        lhUser_specific_stop_reasons_selected.Layout_user_level_requirement = 9
    End Sub
    Private Sub translate()
        lblUser_specific_stop_reasons.Text = tlFensavo.Tl(7188)
        lblUsers.Text = tlFensavo.Tl(3612)
        gcpAvailable_user_stop_reasons.Text = tlFensavo.Tl(5772)
        gcpSelected_user_stop_reasons.Text = tlFensavo.Tl(5773)
    End Sub
    Private Sub load_cmb()
        If Not dictDataManagerObjects.ContainsKey(cmbUser_specific_stop_reasons_user.Name) = True Then
            Dim objUsers As New clsDataObjectContainer(cmbUser_specific_stop_reasons_user.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Users)
            objUsers.setContainer(cmbUser_specific_stop_reasons_user)
            objUsers.AddNone = False
            dictDataManagerObjects.Add(cmbUser_specific_stop_reasons_user.Name, objUsers)
        End If

        ' The combo is not filled here; DataManagerDataLoaded fills it when the data arrives.
        DataManager.loadData(clsData.enmDataType.Users)
    End Sub

    ''' <summary>
    ''' Raised for every load on the shared manager, including loads other controls start. The
    ''' timestamp check and the type check keep each container to its own data type and to data it
    ''' does not hold yet.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            For Each kvpKeyValuePair As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                ' An equal timestamp means the container already holds this data. LoadComboBox
                ' adds items without clearing, so filling it again would duplicate every entry.
                If kvpKeyValuePair.Value.DataTimeStamp <> data.tmsLastUpdate Then

                    If kvpKeyValuePair.Value.dataType = data.getDataType Then
                        ' Only ComboBox containers are handled; other container types are passed
                        ' over.
                        Select Case kvpKeyValuePair.Value.getContainerType

                            Case clsDataObjectContainer.enmContainerType.ComboBox
                                LoadComboBox(data, kvpKeyValuePair.Value)

                        End Select
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Adds one item per row, with the codeName column as value and "code - description" as text; a
    ''' row with code 12 and description Line A shows as "12 - Line A". Existing items are not
    ''' cleared. None and All entries are added only for the Windows Forms ComboBox.
    ''' </summary>
    Private Sub LoadComboBox(ByVal data As clsData, ContainerObject As clsDataObjectContainer)

        Try
            Dim dsData = data.getData

            If Not dsData Is Nothing Then
                If dsData.Tables.Count > 0 Then
                    Dim dtData As DataTable
                    ' If the table name is missing, dtData is Nothing and the row loop throws. The
                    ' exception is logged and the timestamp is not stored, so a later dataLoaded
                    ' retries the fill.
                    dtData = dsData.Tables(data.dataTableName)

                    Dim oContainer As Object = ContainerObject.getContainer

                    If TypeOf oContainer Is DevExpress.XtraEditors.ComboBoxEdit Then
                        Dim cmbGroup As DevExpress.XtraEditors.ComboBoxEdit = oContainer

                        For Each drRow As DataRow In dtData.Rows
                            cmbGroup.Properties.Items.Add(New TextToValue(drRow(data.codeName), drRow(data.codeName) & " - " & drRow(data.descriptionName)))
                        Next

                        If ContainerObject.skipSelection = False Then
                            cmbGroup.SelectedIndex = 0
                        End If
                    ElseIf TypeOf oContainer Is System.Windows.Forms.ComboBox Then
                        Dim cmbGroup As System.Windows.Forms.ComboBox = oContainer

                        ' None and All entries go in before the data rows, so with AddNone set,
                        ' the default selection at index 0 is the none entry.
                        If ContainerObject.AddNone = True Then
                            cmbGroup.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                        End If

                        If ContainerObject.AddAll = True Then
                            cmbGroup.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                        End If

                        For Each drRow As DataRow In dtData.Rows
                            cmbGroup.Items.Add(New TextToValue(drRow(data.codeName), drRow(data.codeName) & " - " & drRow(data.descriptionName)))
                        Next
                        ' Setting index 0 raises SelectedIndexChanged, which for the user combo
                        ' starts the fetch for the first user. With no rows and no none or all
                        ' entries, index 0 does not exist; the call throws and the exception is
                        ' logged.
                        If ContainerObject.skipSelection = False Then
                            cmbGroup.SelectedIndex = 0
                        End If
                    End If
                    ' Stored only after a successful fill. The check in DataManagerDataLoaded
                    ' compares against this value.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_user_specific_stop_reasons()
        Try
            ' A request made while a load is running is remembered and run when that load
            ' completes; the message is shown as well.
            If Not bgwLoad_user_specific_stop_reasons.IsBusy = True Then
                bgwLoad_user_specific_stop_reasons.RunWorkerAsync()
            Else
                blnReload_pending = True
                show_three_second_message(tlFensavo.Tl(7190), Me.ParentForm)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons.load_user_specific_stop_reasons, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only fills the two fields; the grids are bound in
    ''' RunWorkerCompleted on the UI thread. If a call throws, it is logged here, both fields are
    ''' cleared and RunWorkerCompleted empties the grids.
    ''' </summary>
    Private Sub bgwLoad_user_specific_stopreasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_user_specific_stop_reasons.DoWork
        Try
            ' strUsername_from_cmb is read when each call runs. A combo change during the fetch
            ' sets blnReload_pending, so this result is discarded and fetched again.
            ds_available_stop_reasons = objwsAdmin.fensavo_admin_get_available_user_stopreasons(StrCompany_id, StrCompany_key, strUsername_from_cmb)
            ds_selected_stop_reasons = objwsAdmin.fensavo_get_user_stop_reason_list_selected_items(StrCompany_id, StrCompany_key, strUsername_from_cmb)
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons.bgwLoad_user_specific_stopreasons_DoWork, message: " & ex.Message)
            ds_available_stop_reasons = Nothing
            ds_selected_stop_reasons = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The pending check comes first, so a result fetched for an earlier user is never bound. The
    ''' worker is no longer busy when this event is raised, so the call below starts a new run
    ''' instead of setting the flag again.
    ''' </summary>
    Private Sub bgwLoad_user_specific_stopreasons_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_user_specific_stop_reasons.RunWorkerCompleted
        Try
            If blnReload_pending Then
                blnReload_pending = False
                load_user_specific_stop_reasons()
            ElseIf ds_available_stop_reasons Is Nothing OrElse ds_selected_stop_reasons Is Nothing Then
                gcAvailable_user_specific_stop_reasons.DataSource = Nothing
                gcSelected_user_specific_stop_reasons.DataSource = Nothing
            Else
                load_available_stop_reasons()
                load_selected_stop_reasons()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons.bgwLoad_user_specific_stopreasons_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Saves focus and scroll, disables the four buttons, binds table 0, shows only the code and
    ''' description columns, applies the saved layout, then restores focus, selection and scroll. If
    ''' an exception occurs, the buttons stay disabled until a later load completes.
    ''' </summary>
    Private Sub load_available_stop_reasons()
        Try
            selRow = gvAvailable_specific_stop_reasons.FocusedRowHandle
            topRow = gvAvailable_specific_stop_reasons.TopRowIndex
            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If Not gcAvailable_user_specific_stop_reasons Is Nothing Then
                gcAvailable_user_specific_stop_reasons.DataSource = ds_available_stop_reasons.Tables(0)
                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_specific_stop_reasons.Columns
                    If gcColumn.FieldName = "stop_code" Or gcColumn.FieldName = "stop_description" Then
                        gcColumn.Visible = True
                    Else
                        gcColumn.Visible = False
                    End If
                    ' These captions are replaced in restore_xml_settings, which sets its own
                    ' captions for every column.
                    gcColumn.Caption = tlTable.translate(gcColumn.FieldName)
                Next
                ' The saved layout may change which columns are visible. ColumnAutoWidth is then
                ' forced on, overriding the False that restore_xml_settings sets when no layout
                ' file exists.
                restore_xml_settings(gcAvailable_user_specific_stop_reasons, lhUser_specific_stop_reasons_available)
                gvAvailable_specific_stop_reasons.OptionsView.ColumnAutoWidth = True
            Else
                gcAvailable_user_specific_stop_reasons = Nothing
            End If

            gvAvailable_specific_stop_reasons.FocusInvalidRow()
            gvAvailable_specific_stop_reasons.FocusedRowHandle = selRow
            If IsNumeric(selRow) Then
                ' The row at the saved focus is selected. With focus saved at handle 3, focus
                ' goes back to 3 and row 3 is selected.
                gvAvailable_specific_stop_reasons.SelectRow(CInt(selRow))
            End If
            ' The top row is set after focus and selection, so the scroll position the user had is
            ' the one that remains.
            gvAvailable_specific_stop_reasons.TopRowIndex = topRow

            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons - load_available_stop_reasons, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as load_available_stop_reasons for the selected grid, except that no row is
    ''' selected and the top row is set before focus.
    ''' </summary>
    Private Sub load_selected_stop_reasons()
        Try
            selRow2 = gvSelected_specific_stop_reasons.FocusedRowHandle
            topRow2 = gvSelected_specific_stop_reasons.TopRowIndex
            btnAdd_all.Enabled = False
            btnAdd.Enabled = False
            btnRemove.Enabled = False
            btnRemove_all.Enabled = False

            If Not gcSelected_user_specific_stop_reasons Is Nothing Then
                gcSelected_user_specific_stop_reasons.DataSource = ds_selected_stop_reasons.Tables(0)
                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_specific_stop_reasons.Columns
                    If gcColumn.FieldName = "stop_code" Or gcColumn.FieldName = "stop_description" Then
                        gcColumn.Visible = True
                    Else
                        gcColumn.Visible = False
                    End If
                    gcColumn.Caption = tlTable.translate(gcColumn.FieldName)
                Next
                restore_xml_settings(gcSelected_user_specific_stop_reasons, lhUser_specific_stop_reasons_selected)
                gvSelected_specific_stop_reasons.OptionsView.ColumnAutoWidth = True
            Else
                gcSelected_user_specific_stop_reasons = Nothing
            End If
            gvSelected_specific_stop_reasons.TopRowIndex = topRow2
            gvSelected_specific_stop_reasons.FocusedRowHandle = selRow2
            btnAdd_all.Enabled = True
            btnAdd.Enabled = True
            btnRemove.Enabled = True
            btnRemove_all.Enabled = True
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons - load_selected_stop_reasons, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cmbUser_specific_stop_reasons_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUser_specific_stop_reasons_user.SelectedIndexChanged
        Try
            ' The selected item's value is the code column of the Users data, which every web
            ' service call here uses as the user.
            strUsername_from_cmb = DirectCast(cmbUser_specific_stop_reasons_user.SelectedItem, TextToValue).value
            load_user_specific_stop_reasons()
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons - cmbUser_specific_stop_reasons_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Try
            ' Sends one delete per selected row, by its stop_code, then posts one update event and
            ' reloads; with rows 2 and 5 selected, two deletes are sent, then the event.
            If gvSelected_specific_stop_reasons.SelectedRowsCount > 0 Then
                Dim selected_rows As Int32() = gvSelected_specific_stop_reasons.GetSelectedRows
                For Each i In selected_rows
                    Dim strstopcode As String = CStr(gvSelected_specific_stop_reasons.GetRowCellValue(i, "stop_code"))
                    objwsAdmin.fensavo_delete_user_stop_reason(StrCompany_id, StrCompany_key, strstopcode, strUsername_from_cmb)
                Next
                ' The event carries the current time, the user code and the same event name the
                ' add handlers use. A False result is only logged; the reload still runs.
                If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, strUsername_from_cmb, "UpdateUserStopReasons ") Then
                    logg("btnRemove_Click : Failed creating event [UpdateUserStopReasons] for update of user_stop_reasons.")
                End If
                load_user_specific_stop_reasons()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons - btnRemove_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_all_Click(sender As Object, e As EventArgs) Handles btnAdd_all.Click
        Try
            ' Adds every row of the available grid, not only selected ones. The wait form is
            ' opened only if ssMgr exists and no form is visible yet; Finally closes any visible
            ' form.
            If gvAvailable_specific_stop_reasons.RowCount > 0 Then

                btnAdd_all.Enabled = False
                btnAdd.Enabled = False
                btnRemove.Enabled = False
                btnRemove_all.Enabled = False
                If Not IsNothing(ssMgr) Then
                    If ssMgr.IsSplashFormVisible = False Then
                        ssMgr.ShowWaitForm()
                    End If
                End If
                For i = 0 To gvAvailable_specific_stop_reasons.RowCount - 1
                    Dim strstopcode As String = CStr(gvAvailable_specific_stop_reasons.GetRowCellValue(i, "stop_code"))
                    objwsAdmin.fensavo_add_user_stop_reason(StrCompany_id, StrCompany_key, strUsername_from_cmb, strstopcode)
                    ssMgr.SetWaitFormCaption(tlFensavo.Tl(7191))
                    ' i counts from 0, so with 4 rows the description shows 0, 1, 2, 3 of 4 with
                    ' 0%, 25%, 50% and 75%.
                    ssMgr.SetWaitFormDescription(i.ToString & " " & tlFensavo.Tl(3512) & " " & gvAvailable_specific_stop_reasons.RowCount.ToString & ", " & CInt((i / gvAvailable_specific_stop_reasons.RowCount) * 100).ToString & "%")
                Next
                btnAdd_all.Enabled = True
                btnAdd.Enabled = True
                btnRemove.Enabled = True
                btnRemove_all.Enabled = True
                ' The reload only starts the worker, so the event below is posted while the fetch
                ' runs.
                load_user_specific_stop_reasons()
                If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, strUsername_from_cmb, "UpdateUserStopReasons ") Then
                    logg("ucAdmin_user_specific_stopreasons.btnAdd_all_Click : Failed creating event [UpdateUserStopReasons] for update of user_stop_reasons.")
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stopreasons.btnAdd_all_Click, message: " & ex.Message)
        Finally
            If Not IsNothing(ssMgr) Then
                If ssMgr.IsSplashFormVisible = True Then
                    ssMgr.CloseWaitForm()
                End If
            End If
        End Try
    End Sub

    Private Sub btnRemove_all_Click(sender As Object, e As EventArgs) Handles btnRemove_all.Click
        Try
            ' Removes all of the user's stop reasons in one call, regardless of selection or row
            ' count. On failure a message is shown and logged, but the event is still posted and
            ' the grids reload.
            If Not objwsAdmin.fensavo_delete_all_user_stop_reasons(StrCompany_id, StrCompany_key, strUsername_from_cmb) Then
                show_three_second_message(tlFensavo.Tl(7192), Me.ParentForm)
                logg("ucAdmin_user_sepcific_stopreasons.btnRemove_all_Click : Failed saving changes when removing all selected userspecific stopreasons.")
            End If
            If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, strUsername_from_cmb, "RemoveAllUserStopReasons") Then
                logg("ucAdmin_user_sepcific_stopreasons.btnRemove_all_Click : Failed creating event [RemoveAllUserStopReasons] for update of user_specific_stop_reasons.")
            End If
            load_user_specific_stop_reasons()
        Catch ex As Exception
            logg("Exception in ucAdmin_user_sepcific_stopreasons.btnRemove_all_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' The wait form is shown only when more than five rows are selected and no form is
            ' already visible; otherwise the adds run without progress text.
            If gvAvailable_specific_stop_reasons.SelectedRowsCount > 0 Then
                Dim progressbar As Boolean = False
                Dim rowno As Integer = 1
                If ssMgr.IsSplashFormVisible = False Then
                    If gvAvailable_specific_stop_reasons.SelectedRowsCount > 5 Then
                        progressbar = True
                        ssMgr.ShowWaitForm()
                        ssMgr.SetWaitFormCaption(tlFensavo.Tl(7191))
                    End If
                End If
                Dim selected_rows As Int32() = gvAvailable_specific_stop_reasons.GetSelectedRows
                For Each i In selected_rows
                    Dim strstopcode As String = CStr(gvAvailable_specific_stop_reasons.GetRowCellValue(i, "stop_code"))
                    objwsAdmin.fensavo_add_user_stop_reason(StrCompany_id, StrCompany_key, strUsername_from_cmb, strstopcode)
                    If progressbar = True Then
                        ' rowno counts from 1, so the last line reads 100%. With 8 rows, the first
                        ' line is "1 of 8, 12%", since CInt rounds 12.5 to the even 12.
                        ssMgr.SetWaitFormDescription(rowno.ToString & " " & tlFensavo.Tl(3512) & " " & gvAvailable_specific_stop_reasons.SelectedRowsCount.ToString & ", " & CInt((rowno / gvAvailable_specific_stop_reasons.SelectedRowsCount) * 100).ToString & "%")
                    End If
                    rowno += 1
                Next
                If Not objwsAdmin.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "N", -1, strUsername_from_cmb, "UpdateUserStopReasons ") Then
                    logg("ucAdmin_user_specific_stop_reasons.btnAdd_Click : Failed creating event [UpdateUserStopReasons] for update of user_stop_reasons.")
                End If
                load_user_specific_stop_reasons()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_user_specific_stop_reasons - btnAdd_Click, message: " & ex.Message)
        Finally
            ' Closes any visible wait form, including one that was already open before this click
            ' and was not opened here.
            If ssMgr.IsSplashFormVisible = True Then
                ssMgr.CloseWaitForm()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Loads the handler's settings, then applies the layout file if it exists, or else shows only
    ''' the code and description columns at best-fit width, and finally sets every caption. Both
    ''' grids read the same usFensavo.Overview_xml_filename property, after load_settings has run
    ''' for the given handler.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            ' If gcTable is Nothing, the guard above skips load_settings but this line throws; the
            ' exception is caught and logged.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Dim gvView As DevExpress.XtraGrid.Views.Grid.GridView = gcTable.ViewCollection(0)
                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvView.Columns
                    If gcColumn.FieldName = "stop_code" Or gcColumn.FieldName = "stop_description" Then
                        gcColumn.Visible = True
                    Else
                        gcColumn.Visible = False
                    End If
                Next
                gvView.BestFitColumns()
                ' Callers set ColumnAutoWidth back to True right after this method returns.
                gvView.OptionsView.ColumnAutoWidth = False
            End If

            ' Captions are set after any layout restore, so these are the captions that remain:
            ' translation entries for code and description, ttTranslate for all other fields.
            Dim gvView2 As DevExpress.XtraGrid.Views.Grid.GridView = gcTable.ViewCollection(0)
            For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvView2.Columns
                If gcColumn.FieldName = "stop_code" Or gcColumn.FieldName = "stop_description" Then
                    If gcColumn.FieldName = "stop_code" Then
                        gcColumn.Caption = tlFensavo.Tl(2690)
                    Else
                        gcColumn.Caption = tlFensavo.Tl(19)
                    End If
                Else
                    gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in ucStop_reason - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' No action on row click; the add and remove buttons read the grid's own selection.
    ''' </summary>
    Private Sub gvAvailable_specific_stop_reasons_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvAvailable_specific_stop_reasons.RowClick

    End Sub

    ''' <summary>
    ''' No action on row click, as for the available grid.
    ''' </summary>
    Private Sub gvSelected_specific_stop_reasons_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvSelected_specific_stop_reasons.RowClick

    End Sub
End Class
