' Lets a user pick a machine, an internal activity and a timestamp, find the work order running on
' that machine at that moment through the web service, and then start an internal activity that
' carries that work order's part data. On Shown, two background workers load the machine and
' activity lists independently, and their completion handlers fill the combo boxes. The search
' click checks the inputs, copies them into form fields and starts a third worker, whose
' completion shows the work order and enables Create. Create starts the activity, runs three
' service updates in turn and opens it on success, and then clear_selection wipes the copied state
' so another search is needed before the next create.
Imports DevExpress.XtraEditors.Controls

Public Class frmAdd_from_warehouse
    ''' <summary>
    ''' Filled on a worker thread and read only in that worker's RunWorkerCompleted handler, which
    ''' runs after DoWork has finished.
    ''' </summary>
    Dim dsMachines As DataSet
    ''' <summary>
    ''' Set in the activities DoWork and checked in its completion handler; when it is empty, the
    ''' form closes.
    ''' </summary>
    Dim strType As String
    Dim dsActivities As DataSet
    Dim dsWork_order As DataSet
    Dim strMachine_id As String
    ''' <summary>
    ''' strMachine_id, strEmployee_number, strTime_stamp, intActivity_record_no and strActivity are
    ''' copied from the controls at search time, so editing the controls afterwards does not change
    ''' what Create sends until the user searches again.
    ''' </summary>
    Dim strEmployee_number As String
    Dim strTime_stamp As String
    Dim intActivity_record_no As Integer
    Dim strActivity As String
    ''' <summary>
    ''' strPart_no through intP_order come from the found work order; -1 in the integer fields marks
    ''' a null column or a cleared selection.
    ''' </summary>
    Dim strPart_no As String
    Dim strPart_type As String
    Dim intCard_no As Integer
    Dim intP_order As Integer

    Private Sub frmAdd_from_warehouse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Owner)
    End Sub
    ''' <summary>
    ''' The two workers run in parallel, so either list may be filled first; the form also stays
    ''' usable while they run.
    ''' </summary>
    Private Sub frmAdd_from_warehouse_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            translate_form()

            ' The timestamp defaults to the current time; the search uses it to find the work
            ' order running at that moment.
            deTime_stamp.EditValue = Now

            ' The IsBusy check keeps RunWorkerAsync from being called on a worker that is still
            ' running, which would throw.
            If Not bgwLoad_machines.IsBusy Then
                bgwLoad_machines.RunWorkerAsync()
            End If

            If Not bgwLoad_activities.IsBusy Then
                bgwLoad_activities.RunWorkerAsync()
            End If

            ' The employee field starts filled in but can be edited; it is checked against the
            ' service only when the user searches.
            teEmployee.Text = usFensavo.Employee

        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' A failed call is only logged, so dsMachines keeps its earlier value, which is Nothing on the
    ''' first load, and the completion handler then adds no items.
    ''' </summary>
    Private Sub bgwLoad_machines_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machines.DoWork
        Try
            dsMachines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - bgwLoad_machines_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub bgwLoad_machines_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machines.RunWorkerCompleted
        Try
            Dim combopart As ComboBoxItemCollection = cbeMachine.Properties.Items
            ' The list is cleared before each fill so items are not repeated.
            combopart.Clear()
            combopart.BeginUpdate()
            Dim strFirst_alternative = ""
            Try
                If ds_is_valid(dsMachines) Then
                    For Each rwMachine As DataRow In dsMachines.Tables(0).Rows
                        ' Rows that lack either the number or the description are skipped, and the
                        ' first row that has both supplies the default selection.
                        If Not IsDBNull(rwMachine.Item("object_no")) And Not IsDBNull(rwMachine.Item("object_description")) Then
                            If String.IsNullOrEmpty(strFirst_alternative) Then
                                strFirst_alternative = rwMachine.Item("object_no")
                            End If
                            ' The item's value is the machine number and its text is "number:
                            ' description"; for example, object_no M12 with description Press
                            ' shows "M12: Press".
                            combopart.Add(New TextToValue(rwMachine.Item("object_no"), rwMachine.Item("object_no") & ": " & rwMachine.Item("object_description")))
                        End If
                    Next
                End If
            Finally
                ' Finally makes sure EndUpdate is called even if reading a row throws, so the list
                ' is never left in update mode.
                combopart.EndUpdate()
            End Try
            cbeMachine.SelectedItem = strFirst_alternative

        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - bgwLoad_machines_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The activity type code is read from the multitable entry; when it is empty, no service call
    ''' is made and dsActivities stays unset.
    ''' </summary>
    Private Sub bgwLoad_activities_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_activities.DoWork
        Try
            strType = get_multitable_value("internal_activity_sf0", "sf0_standard_type_code")
            If Not String.IsNullOrEmpty(strType) Then
                dsActivities = objws.fensavo_get_active_internal_activity_of_type(StrCompany_id, StrCompany_key, strType)
            End If
        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - bgwLoad_activities_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub bgwLoad_activities_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_activities.RunWorkerCompleted
        Try
            ' Without a configured type code the form cannot offer any activity, so the user is
            ' told and the form closes.
            If String.IsNullOrEmpty(strType) Then
                logg("Error in " & Me.Name & " - Shown, need internal_activity_sf0 - sf0_standard_type_code set in fensavo_ex_multitable to continue.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                MsgBox(tlFensavo.Tl(5612) & vbCrLf & tlFensavo.Tl(5613), MsgBoxStyle.Information, tlFensavo.Tl(45))
                Me.Close()
            Else

                Dim strFirst_alternative = ""
                If ds_is_valid(dsActivities) Then
                    Dim comboinspector As ComboBoxItemCollection


                    comboinspector = cbeActivities.Properties.Items
                    comboinspector.Clear()
                    comboinspector.BeginUpdate()
                    Try
                        For Each rwActivity As DataRow In dsActivities.Tables(0).Rows
                            ' Only rows that have both a description and a record number are
                            ' added; the value is record_no, which the search later converts with
                            ' CInt.
                            If Not IsDBNull(rwActivity.Item("description")) And Not IsDBNull(rwActivity.Item("record_no")) Then
                                If String.IsNullOrEmpty(strFirst_alternative) Then
                                    strFirst_alternative = rwActivity.Item("record_no")
                                End If
                                comboinspector.Add(New TextToValue(rwActivity.Item("record_no"), rwActivity.Item("description")))
                            End If
                        Next
                    Finally
                        comboinspector.EndUpdate()
                    End Try
                    cbeActivities.SelectedItem = strFirst_alternative
                    ' With exactly one returned row, the choice is fixed and the combo is
                    ' disabled; the count includes rows skipped above.
                    If dsActivities.Tables(0).Rows.Count = 1 Then
                        cbeActivities.Enabled = False
                    End If
                Else
                    ' No valid activity data means there is nothing to start, so a warning is
                    ' shown and the form closes.
                    MsgBox(tlFensavo.Tl(5614) & " " & strType & vbCrLf & tlFensavo.Tl(5615), MsgBoxStyle.Exclamation, tlFensavo.Tl(4333))
                    logg("Error in " & Me.Name & " - Shown, no active activities of type " & strType & " found.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Me.Close()
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - bgwLoad_activities_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order (timestamp, activity, machine, employee), and the first one
    ''' that fails shows its message and ends the click; the employee check calls the service on the
    ''' UI thread.
    ''' </summary>
    Private Sub btnSearch_work_order_Click(sender As Object, e As EventArgs) Handles btnSearch_work_order.Click
        Try
            If deTime_stamp.EditValue Is Nothing Then
                MsgBox(tlFensavo.Tl(5524), vbOKOnly + vbInformation, tlFensavo.Tl(41))
                Exit Sub
            End If
            If cbeActivities.SelectedItem Is Nothing Then
                MsgBox(tlFensavo.Tl(2529), vbOKOnly + vbInformation, tlFensavo.Tl(28))
                Exit Sub
            End If
            If cbeMachine.SelectedItem Is Nothing Then
                MsgBox(tlFensavo.Tl(5525), vbOKOnly + vbInformation, tlFensavo.Tl(1))
                Exit Sub
            End If
            If String.IsNullOrEmpty(teEmployee.Text) OrElse Not objws.fensavo_verify_employee(StrCompany_id, StrCompany_key, "", teEmployee.Text) Then
                MsgBox(tlFensavo.Tl(4809), vbOKOnly + vbInformation, tlFensavo.Tl(763))
                Exit Sub
            Else
                ' These fields are the ones the work order worker and Create read, so they are set
                ' before the worker starts.
                strMachine_id = CType(cbeMachine.SelectedItem, TextToValue).value
                ' The timestamp is formatted as "yyyy-MM-dd HH:mm:ss" for the service; for
                ' example, 5 March at 14:07:09 becomes "…-03-05 14:07:09".
                strTime_stamp = CDate(deTime_stamp.EditValue).ToString("yyyy-MM-dd HH:mm:ss")
                intActivity_record_no = CInt(CType(cbeActivities.SelectedItem, TextToValue).value)
                strActivity = CType(cbeActivities.SelectedItem, TextToValue).text
                strEmployee_number = teEmployee.Text

                ' Search stays disabled until the completion handler turns it back on, so only one
                ' lookup runs at a time.
                If Not bgwLoad_work_order.IsBusy Then
                    btnSearch_work_order.Enabled = False
                    bgwLoad_work_order.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - btnSearch_work_order_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub bgwLoad_work_order_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_work_order.DoWork
        Try
            ' The result is reset first so a failed call leaves Nothing instead of a previous
            ' search's work order, and the completion handler then reports that none was found.
            dsWork_order = Nothing
            dsWork_order = objws.fensavo_get_top_work_order_in_timestamp_on_machine(StrCompany_id, StrCompany_key, strMachine_id, strTime_stamp)
        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - bgwLoad_work_order_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub bgwLoad_work_order_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_work_order.RunWorkerCompleted
        Try
            btnSearch_work_order.Enabled = True
            ' Only the first returned row is used; Create becomes available only after a work
            ' order has been found.
            If ds_is_valid(dsWork_order) Then
                btnCreate.Enabled = True
                Dim rwOrder As DataRow = dsWork_order.Tables(0).Rows.Item(0)
                lblEmployee.Text = strEmployee_number
                lblMachine.Text = strMachine_id
                lblTime_stamp.Text = strTime_stamp
                lblActivity.Text = strActivity
                ' Null columns are shown as empty text in the labels.
                lblWork_order_no.Text = IIf(IsDBNull(rwOrder.Item("work_order_no")), "", rwOrder.Item("work_order_no"))
                lblPart_description.Text = IIf(IsDBNull(rwOrder.Item("part_description")), "", rwOrder.Item("part_description"))
                strPart_no = IIf(IsDBNull(rwOrder.Item("part_no")), "", rwOrder.Item("part_no"))
                strPart_type = IIf(IsDBNull(rwOrder.Item("part_type_id")), "", rwOrder.Item("part_type_id"))
                ' A null card_no or p_order is stored as -1, the same value clear_selection uses.
                intCard_no = IIf(IsDBNull(rwOrder.Item("card_no")), -1, rwOrder.Item("card_no"))
                intP_order = IIf(IsDBNull(rwOrder.Item("p_order")), -1, rwOrder.Item("p_order"))
                lblPart_no.Text = strPart_no
                lblPart_type.Text = strPart_type
                lblStart_time.Text = IIf(IsDBNull(rwOrder.Item("start_time")), "", rwOrder.Item("start_time"))
                lblStop_time.Text = IIf(IsDBNull(rwOrder.Item("end_time")), "", rwOrder.Item("end_time"))
            Else
                ' Create is disabled when no work order is found, so it cannot be used without a
                ' fresh successful search.
                btnCreate.Enabled = False
                MsgBox(tlFensavo.Tl(5616), vbOKOnly + vbExclamation, tlFensavo.Tl(2832))
            End If
        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - bgwLoad_work_order_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click

        Dim bolOK = False

        Dim intRecord_no As Integer = -1
        Try

            ' The activity definition is fetched again by the record number chosen at search time.
            Dim ds = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, intActivity_record_no)

            If ds_is_valid(ds) Then

                Dim oInternal_Activity As New Internal_activity(ds.Tables(0).Rows(0))
                oInternal_Activity.Machine_Id = strMachine_id

                ' start_activity returns the new activity's record number, and -1 is treated as
                ' failure.
                intRecord_no = oInternal_Activity.start_activity(StrEmployee, True, DateTime.MinValue, 1)

                If intRecord_no <> -1 Then
                    ' The timestamp checklist value, the work order data and the status are
                    ' written in that order, each only if the step before it succeeded; the first
                    ' failure is logged and the later steps are skipped.
                    If objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, intRecord_no, strTime_stamp, 1, "timestamp", strEmployee_number) Then
                        If objws.fensavo_update_internal_activity_work_order_info(StrCompany_id, StrCompany_key, intRecord_no, strPart_no, strPart_type, intCard_no, intP_order) Then
                            If objws.fensavo_internal_activity_set_status_on_activity_and_checklist(StrCompany_id, StrCompany_key, intRecord_no, 1, strEmployee_number) Then
                                bolOK = True
                            Else
                                logg("frmAdd_from_warehouse, " & "call to ws fensavo_internal_activity_set_status_on_activity_and_checklist failed. " & "Started_record_no: " & intRecord_no.ToString & ", " & "strEmployee_number: " & strEmployee_number, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            End If
                        Else
                            logg("frmAdd_from_warehouse, " & "call to ws fensavo_update_internal_activity_work_order_info failed. " & "Started_record_no: " & intRecord_no.ToString & ", " & "part_no: " & strPart_no & ", " & "part_type: " & strPart_type & ", " & "card_no: " & intCard_no & ", " & "p_order: " & intP_order, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End If
                    Else
                        logg("frmAdd_from_warehouse, " & "call to ws fensavo_update_internal_activity_checklist_value_by_name_16_1_15 failed. " & "Started_record_no: " & intRecord_no.ToString & ", " & "timestamp: " & strTime_stamp, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                Else
                    logg("frmAdd_from_warehouse, " & "failed to start internal activity. " & "Record_no = -1", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

            End If

        Catch ex As Exception
            logg("Exception in frmAdd_from_warehouse - btnCreate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' bolOK is true only when every step succeeded; an invalid definition dataset or an
        ' exception also leads to this message.
        If Not bolOK Then
            MsgBox(tlFensavo.Tl(5526) & vbCrLf & tlFensavo.Tl(2060), MsgBoxStyle.Information, tlFensavo.Tl(5527))
        Else
            open_activity(intRecord_no)
        End If

        ' Runs on success and on failure alike, so the copied state is cleared and Create is
        ' disabled until the next search.
        clear_selection()
    End Sub
    ''' <summary>
    ''' Runs before clear_selection, so strMachine_id still holds the searched machine; the chooser
    ''' is shown as a dialog for the new record and disposed once it closes.
    ''' </summary>
    Private Sub open_activity(record_no As Integer)
        Try
            Dim fReporting As New frmInternal_activities_chooser("client", "", -1)
            fReporting.Editable = True
            fReporting.Machine_Name = strMachine_id
            fReporting.record_no = record_no
            fReporting.ShowDialog()
            fReporting.Dispose()
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview_edit - open_activity, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Resets every copied value and result label; -1 in the integer fields matches the value used
    ''' for null work order columns.
    ''' </summary>
    Private Sub clear_selection()
        lblEmployee.Text = ""
        lblMachine.Text = ""
        lblTime_stamp.Text = ""
        lblActivity.Text = ""
        lblWork_order_no.Text = ""
        lblPart_description.Text = ""

        strPart_no = ""
        strPart_type = ""
        intCard_no = -1
        intP_order = -1

        lblPart_no.Text = ""
        lblPart_type.Text = ""
        lblStart_time.Text = ""
        lblStop_time.Text = ""

        strMachine_id = ""
        strEmployee_number = ""
        strTime_stamp = ""
        intActivity_record_no = -1

        btnCreate.Enabled = False
        deTime_stamp.EditValue = Now
    End Sub
    ''' <summary>
    ''' Each caption is looked up in tlFensavo by a numeric text key; some keys are shared, such as
    ''' the timestamp and its header label.
    ''' </summary>
    Private Sub translate_form()

        lblTime_stamp_pipe.Text = tlFensavo.Tl(3364)
        lblTime_stamp_label.Text = tlFensavo.Tl(3364)
        lblMachine_pipe.Text = tlFensavo.Tl(4472)
        lblEmployee_pipe.Text = tlFensavo.Tl(578)
        lblActivity_pipe.Text = tlFensavo.Tl(28)
        lblMachine_label.Text = tlFensavo.Tl(4472)
        lblWork_order_no_label.Text = tlFensavo.Tl(2832)
        lblPart_no_label.Text = tlFensavo.Tl(1594)
        lblPart_description_label.Text = tlFensavo.Tl(2510)
        lblEmployee_label.Text = tlFensavo.Tl(578)
        lblActivity_label.Text = tlFensavo.Tl(28)
        lblPart_type_label.Text = tlFensavo.Tl(3646)
        lblStart_time_label.Text = tlFensavo.Tl(2547)
        lblStop_time_label.Text = tlFensavo.Tl(217)

        Me.Text = tlFensavo.Tl(5391)
        gcTube_settings.Text = tlFensavo.Tl(5389)
        gcWork_order.Text = tlFensavo.Tl(5390)
        btnSearch_work_order.Text = tlFensavo.Tl(5388)
        btnClose.Text = tlFensavo.Tl(792)
        btnCreate.Text = tlFensavo.Tl(4895)

    End Sub

End Class
