Imports DevExpress.XtraGrid.Columns
Imports Bugsnag
Imports dratenex.dorvario
Imports dratenex.elteVik

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Dim iLast_edited_daytype As Integer
    Dim arrDaytype() As Integer
    Dim arrDaytype_record_no() As Integer
    Dim arrShift_code() As Integer
    Dim arrShift_record_no() As Integer


#Region "Day Types - Daytypes"
    ''' <summary>
    ''' Loads the list of daytypes
    ''' 
    ''' </summary>
    Private Sub load_daytype_list()
        Dim ds As DataSet
        Dim counter As Integer = 0
        Dim rowcount As Integer

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ds = objws.fensavo_get_daytypes(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then
                gcDaytypes.DataSource = ds.Tables(0)

                If bolLoad_layout_daytype Then
                    restore_xml_settings(gcDaytypes, lhDaytypes, "admin_daytypes")
                    bolLoad_layout_daytype = False
                End If

                ' Standaard kolom headers naar juiste vertaling
                For Each gc As GridColumn In gvDaytypes.Columns
                    gc.Caption = ttTranslate.translate(gc.FieldName)
                Next


                btnDaytype_cancel.Focus()
                intRecord_no = -1

                ' Fill up the grid with the data from the webservice

                rowcount = ds.Tables("object_day_types").Rows.Count  ' total number of rows

                ' Zero based array so remove one
                If Not IsNothing(arrDaytype) Then
                    Array.Clear(arrDaytype, 0, arrDaytype.Length)
                End If

                If Not IsNothing(arrDaytype_record_no) Then
                    Array.Clear(arrDaytype_record_no, 0, arrDaytype_record_no.Length)
                End If

                ReDim arrDaytype(rowcount - 1)
                ReDim arrDaytype_record_no(rowcount - 1)

                ' cmbValues
                cmbDaytype_schedule_daytype.Items.Clear()
                cmbCalendar_template_schedule_day_type.Items.Clear()
                cmbShow_calendar_daytype.Items.Clear()


                For Each dr As DataRow In ds.Tables("object_day_types").Rows

                    ' add the parameter types to an array
                    arrDaytype_record_no(counter) = ds.Tables("object_day_types").Rows(counter).Item("record_no")
                    arrDaytype(counter) = ds.Tables("object_day_types").Rows(counter).Item("day_type")

                    ' add the daytypes to the combobox at server - day_type_schedule
                    ' add the daytypes to the combobox at server - calendar_template

                    cmbDaytype_schedule_daytype.Items.Add(ds.Tables("object_day_types").Rows(counter).Item("day_type") & " : " & ds.Tables("object_day_types").Rows(counter).Item("day_type_description"))
                    cmbCalendar_template_schedule_day_type.Items.Add(ds.Tables("object_day_types").Rows(counter).Item("day_type") & " : " & ds.Tables("object_day_types").Rows(counter).Item("day_type_description"))
                    cmbShow_calendar_daytype.Items.Add(ds.Tables("object_day_types").Rows(counter).Item("day_type") & " : " & ds.Tables("object_day_types").Rows(counter).Item("day_type_description"))


                    counter = counter + 1
                Next

            End If


        Catch ex As Exception
            logg("Error load_daytype_list, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_daytype_list", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the daytype record through the webservices
    ''' </summary>
    ''' <param name="create_new"></param>
    private Sub save_daytype(ByVal create_new as boolean)

        Dim strSQL As String = ""
        Dim strReturn As String = ""

        Try

            'save the daytype to the db.service
            Dim strDayType As String = txtDaytype_daytype.Text.Replace("'", "''")
            Dim strDayType_description As String = txtDaytype_description.Text.Replace("'", "''")
            Dim strDayType_notes As String = txtDaytype_notes.Text.Replace("'", "''")

            If create_new Then
                strSQL = "insert into object_day_types (company_id, day_type, day_type_description, notes) values " &
                    "('" & StrCompany_id & "', '" & strDayType & "', '" & strDayType_description & "', " &
                    "'" & strDayType_notes & "')"
            Else
                strSQL = "update object_day_types SET " &
                    "day_type = '" & strDayType & "', " &
                    "day_type_description = '" & strDayType_description & "', " &
                    "notes = '" & strDayType_notes & "' " &
                    "WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            strReturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)

            If strReturn <> "OK" Then

                ' Show error
                error_number(strReturn) ' translate the error number

            End If

        Catch ex As Exception
            logg("Error save_daytype, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_daytype", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#End Region



#Region "Daytypes schedules - Daytype_Schedules"
    Private Sub load_shifts_list_daytype_schedule()
        Dim ds As DataSet
        Dim rowcount As Integer
        Dim counter As Integer = 0

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ds = objws.fensavo_get_shifts(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then

                ' Fill up the combobox with the unique shifts
                ' get the total rows
                rowcount = ds.Tables("object_shifts").Rows.Count

                If Not IsNothing(arrShift_code) Then
                    Array.Clear(arrShift_code, 0, arrShift_code.Length)
                End If
                If Not IsNothing(arrShift_record_no) Then
                    Array.Clear(arrShift_record_no, 0, arrShift_record_no.Length)
                End If
                ReDim arrShift_code(rowcount - 1)
                ReDim arrShift_record_no(rowcount - 1)

                cmbDaytype_schedule_shift.Items.Clear()
                ' Fill up the combobox
                cmbDaytype_schedule_shift.Items.Add(-1 & " : " & tlFensavo.Tl(4497))

                For Each dr As DataRow In ds.Tables("object_shifts").Rows

                    ' add the parameter types to an array
                    arrShift_record_no(counter) = ds.Tables("object_shifts").Rows(counter).Item("record_no")
                    arrShift_code(counter) = ds.Tables("object_shifts").Rows(counter).Item("shift_code")

                    cmbDaytype_schedule_shift.Items.Add(ds.Tables("object_shifts").Rows(counter).Item("shift_code") & " : " & ds.Tables("object_shifts").Rows(counter).Item("shift_description"))
                    counter = counter + 1
                Next

            End If


        Catch ex As Exception
            logg("Error load_shifts_list_day_type_schedule, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_shifts_list_day_type_schedule", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region


    Private Sub btnDaytype_update_Click(sender As Object, e As EventArgs) Handles btnDaytype_update.Click
        Try
            If IsNumeric(txtDaytype_daytype.Text) And Not txtDaytype_description.Text = "" Then

                Dim intRowIndex As Integer = gvDaytypes.FocusedRowHandle
                Dim gridScrollPosition As Integer = gvDaytypes.TopRowIndex
                save_daytype(False)
                Empty_daytype()
                load_daytype_list()
                gvDaytypes.FocusedRowHandle = intRowIndex
                gvDaytypes.TopRowIndex = gridScrollPosition
            Else
                MsgBox(tlFensavo.Tl(510), , tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnDaytype_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDaytype_update_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDaytype_edit_Click(sender As Object, e As EventArgs) Handles btnDaytype_edit.Click
        Dim row As DataRow
        Try

            ' check if there is a record selected in the grid
            row = gvDaytypes.GetFocusedDataRow
            iLast_edited_daytype = row.Item("day_type")


            If IsNothing(row) Then

                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(18))

            Else

                Empty_daytype()

                ' enter the values in the textboxes
                If Not IsDBNull(row.Item("day_type")) Then
                    txtDaytype_daytype.Text = row.Item("day_type")
                End If

                If Not IsDBNull(row.Item("day_type_description")) Then
                    txtDaytype_description.Text = row.Item("day_type_description")
                End If

                If Not IsDBNull(row.Item("notes")) Then
                    txtDaytype_notes.Text = row.Item("notes")
                End If

                intRecord_no = row.Item("record_no")


            End If


        Catch ex As Exception
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(1156), MsgBoxStyle.Exclamation, "Fensavo - Admin")
            Else
                logg("Error btnDayttype_edit_Click, " & ex.Message)
                LeaveBreadCrumbs("Errors occurred frmAdmin - btnDayttype_edit_Click", Bugsnag.BreadcrumbType.Log)
                bugsnagClient.Notify(ex)
                MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", , tlFensavo.Tl(18))
            End If
        End Try
    End Sub

    Private Sub btnDaytype_delete_Click(sender As Object, e As EventArgs) Handles btnDaytype_delete.Click
        Try

            Dim row As DataRow


            row = gvDaytypes.GetFocusedDataRow
            Dim strCheck_return As String = ""
            Dim strSQL As String = ""

            If IsNothing(row) Then

                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(18))

            Else
                ' check if the daytype doesn not exist in the daytype schedules

                strCheck_return = objws.fensavo_check_delete_daytype(StrCompany_id, StrCompany_key, row.Item("day_type"))

                If strCheck_return = "0" Then

                    intRecord_no = row.Item("record_no")

                    If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(18)) = vbOK Then

                        strSQL = "begin tran " & vbNewLine

                        strSQL = strSQL & "delete from object_day_types " &
                                "where company_id = '" & StrCompany_id & "' " &
                                "and day_type = " & row.Item("day_type") & vbNewLine

                        strSQL = strSQL & "delete from object_day_type_schedule " &
                                "where company_id = '" & StrCompany_id & "' " &
                                "and day_type = " & row.Item("day_type") & vbNewLine

                        strSQL = strSQL & "delete from object_calendar_template " &
                                "where company_id = '" & StrCompany_id & "' " &
                                "and day_type = " & row.Item("day_type") & vbNewLine

                        strSQL = strSQL & "commit tran"


                        If BolProxy Then
                            objws = webservicelocal_proxy()
                        End If

                        If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) = "OK" Then

                        Else

                            MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(18))

                        End If
                    End If

                ElseIf strCheck_return = "1" OrElse strCheck_return = "2" Then

                    If strCheck_return = "1" Then

                        MsgBox(tlFensavo.Tl(2292) & tlFensavo.Tl(2293), vbCritical, "Fensavo - Admin")

                    ElseIf strCheck_return = "2" Then

                        If MsgBox(tlFensavo.Tl(756) & ":" & tlFensavo.Tl(2294) & vbNewLine & tlFensavo.Tl(2295), vbYesNo + vbCritical + vbQuestion) = vbYes Then


                            strSQL = "begin tran " & vbNewLine

                            strSQL = strSQL & "delete from object_day_types " &
                                    "where company_id = '" & StrCompany_id & "' " &
                                    "and day_type = " & row.Item("day_type") & vbNewLine

                            strSQL = strSQL & "delete from object_day_type_schedule " &
                                    "where company_id = '" & StrCompany_id & "' " &
                                    "and day_type = " & row.Item("day_type") & vbNewLine

                            strSQL = strSQL & "delete from object_calendar_template " &
                                    "where company_id = '" & StrCompany_id & "' " &
                                    "and day_type = " & row.Item("day_type") & vbNewLine

                            strSQL = strSQL & "commit tran"


                            If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) = "OK" Then

                            Else

                                MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(18))

                            End If

                        End If

                    End If



                End If

                Empty_daytype()
                load_daytype_list()
                Empty_daytype_schedule()
                load_daytype_schedule_list()


            End If

        Catch ex As Exception
            logg("Error btnDaytype_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDaytype_delete_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDaytype_save_Click(sender As Object, e As EventArgs) Handles btnDaytype_save.Click
        Try
            If IsNumeric(txtDaytype_daytype.Text) And Not txtDaytype_description.Text = "" Then
                save_daytype(True)
                Empty_daytype()
                load_daytype_list()
            Else
                MsgBox(tlFensavo.Tl(510), , tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnDaytype_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDaytype_save_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnDaytype_cancel_Click(sender As Object, e As EventArgs) Handles btnDaytype_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub save_daytype_schedule(ByVal create_new As Boolean)
        Dim strSQL As String = ""
        Dim intDaytype As Integer
        Dim intShift_code As Integer
        Dim strStart_time As String
        Dim strEnd_time As String


        Try

            'save the daytype schedule to the db.service
            Dim strDayType As String = cmbDaytype_schedule_daytype.Text
            Dim strShift As String = cmbDaytype_schedule_shift.Text

            Dim pos As Integer

            'day_type
            'get value before : and trim the last one
            pos = InStr(strDayType, ":") - 1
            intDaytype = Trim(Microsoft.VisualBasic.Left(strDayType, pos))

            'shift_code
            'get value before : and trim the last one
            pos = InStr(strShift, ":") - 1
            intShift_code = Trim(Microsoft.VisualBasic.Left(strShift, pos))


            'start_time and end_time
            strStart_time = Format(dtpDaytype_schedule_starttime.Value, "HH:mm:ss")
            strEnd_time = Format(dtpDaytype_schedule_stoptime.Value, "HH:mm:ss")
            logg("save_daytype_schedule : StartTime [" & strStart_time & "], endTime [" & strEnd_time & "]")


            If create_new Then
                strSQL = "insert into object_day_type_schedule (company_id, day_type, start_time, end_time, shift_code) values " &
                    "('" & StrCompany_id & "', " & intDaytype & ", '" & strStart_time & "', '" & strEnd_time & "', " &
                    " " & intShift_code & ")"
            Else
                strSQL = "update object_day_type_schedule SET " &
                    "day_type = " & intDaytype & ", " &
                    "start_time = '" & strStart_time & "', " &
                    "end_time = '" & strEnd_time & "', " &
                    "shift_code = " & intShift_code & " " &
                    "WHERE record_no = " & intDaytype_schedules_record_no
            End If
            logg("Admin : save_daytype_schedule sent SQL : " & strSQL)

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) = "OK" Then

            Else

                MsgBox(tlFensavo.Tl(318), vbExclamation, tlFensavo.Tl(18))

            End If

        Catch ex As Exception
            logg("Error save_daytype_schedule, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_daytype_schedule", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub load_daytype_schedule_list()
        Dim ds As DataSet
        Dim dt As DataTable


        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            gcDaytype_schedules.DataSource = Nothing
            ds = objwsAdmin.fensavo_get_daytype_schedule_admin(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then
                Try

                    ' start-/end time naar DateTime omzetten zodat het juist gesorteerd wordt

                    dt = ds.Tables(0)
                    dt.Columns.Add("start_time_copy", GetType(DateTime))
                    dt.Columns.Add("end_time_copy", GetType(DateTime))

                    For Each dr As DataRow In dt.Rows
                        If Not IsDBNull(dr("start_time")) Then dr("start_time_copy") = dr("start_time")
                        If Not IsDBNull(dr("end_time")) Then dr("end_time_copy") = dr("end_time")
                    Next

                    dt.Columns("start_time_copy").SetOrdinal(dt.Columns("start_time").Ordinal)
                    dt.Columns.Remove("start_time")
                    dt.Columns("start_time_copy").ColumnName = "start_time"

                    dt.Columns("end_time_copy").SetOrdinal(dt.Columns("end_time").Ordinal)
                    dt.Columns.Remove("end_time")
                    dt.Columns("end_time_copy").ColumnName = "end_time"

                Catch ex As Exception
                    logg("Exception occured in frmAdmin - Load_daytype_schedule_list, message: " & ex.Message)
                    LeaveBreadCrumbs("Errors occurred frmAdmin - Load_daytype_schedule_list", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)
                End Try

                gcDaytype_schedules.DataSource = ds.Tables(0)

                If bolLoad_layout_datytype_schedule Then
                    restore_xml_settings(gcDaytype_schedules, lhDaytype_schedules, "admin_daytype_schedules")
                    bolLoad_layout_datytype_schedule = False
                End If


                ' Standaard kolom headers naar juiste vertaling
                For Each gc As GridColumn In gvDaytype_schedules.Columns
                    gc.Caption = ttTranslate.translate(gc.FieldName)
                Next


                intDaytype_schedules_record_no = -1

            End If


        Catch ex As Exception
            logg("Error load_daytype_schedule_list, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_daytype_schedule_list", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDaytype_schedule_cancel_Click(sender As Object, e As EventArgs) Handles btnDaytype_schedule_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub


End Class
