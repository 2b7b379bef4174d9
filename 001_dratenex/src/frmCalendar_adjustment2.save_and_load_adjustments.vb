' Saves calendar adjustments and reloads them into two grids and a scheduler. save_row reads the
' editors, checks them, and passes the values to CreateAdjustment, which sends an insert or update
' SQL statement through the objws web service. On success it starts bgwLoad_calendar_adjustments,
' and if the adjustment has already started it also posts a recreateCalendar event. The worker's
' DoWork fetches adjustments into dsCalendar_adjustments, and RunWorkerCompleted binds the grids,
' restores their layouts and calls update_calendar. The scheduler and the unbound grid columns
' both resolve object ids through the shared dict* lookups, so those must be loaded before
' anything is shown.
Imports System.Data.SqlClient

Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraTab
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Menu
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Globalization
Imports System.Xml
Imports dorvario.Utils
Imports Newtonsoft.Json


Partial Public Class frmCalendar_adjustment2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Validates the editor values and stores one adjustment. When update is True it overwrites the
    ''' record in selected_row; otherwise it inserts a new record tagged with creation_type. Each
    ''' field is read in its own Try, so one bad field sets IsValid to False but the remaining
    ''' fields are still read.
    ''' </summary>
    Private Sub save_row(ByVal update As Boolean, ByVal creation_type As String)

        Dim IsValid As Boolean = True

        Dim intObjectType As Integer
        Try
            ' An empty or wrong-type selection throws here and marks the input invalid instead of
            ' stopping the method.
            intObjectType = CType(cbxObject_type.SelectedItem, TextToID).ID

        Catch ex As Exception
            IsValid = False
        End Try

        Dim dtmStartTime As Date
        Try
            ' Joins the date part of the date editor with the time of day from the time editor.
            ' For example, a chosen day at midnight plus 07:30 gives 07:30 on that day.
            dtmStartTime = deStart_time.DateTime.Date
            dtmStartTime = dtmStartTime.Add(teStart_time.Time.TimeOfDay)
        Catch ex As Exception
            IsValid = False
        End Try

        Dim dtmEndTime As Date
        Try
            dtmEndTime = deEnd_time.DateTime.Date
            dtmEndTime = dtmEndTime.Add(teEnd_time.Time.TimeOfDay)
        Catch ex As Exception
            IsValid = False
        End Try


        Dim intShift_code As Integer
        Try
            intShift_code = CType(cbxShift_code.SelectedItem, TextToID).ID
        Catch ex As Exception
            IsValid = False
        End Try

        Dim objectid As String
        Try
            ' The object type decides which combo box supplies the object id. Type 1 uses the
            ' company id itself. Any type outside 1 to 7 leaves objectid unassigned.
            Select Case intObjectType

                Case 1
                    objectid = StrCompany_id
                Case 2
                    objectid = CType(cbxDepartment.SelectedItem, TextToValue).value
                Case 3
                    objectid = CType(cbxZone.SelectedItem, TextToValue).value
                Case 4
                    objectid = CType(cbxCategory.SelectedItem, TextToValue).value
                Case 5
                    objectid = CType(cbxMachine.SelectedItem, TextToValue).value
                Case 6
                    objectid = CType(cmbCalendar.SelectedItem, TextToValue).value
                Case 7
                    objectid = CType(cmbLine.SelectedItem, TextToValue).value
            End Select
        Catch ex As Exception
            IsValid = False
        End Try


        ' Equal start and end times pass this check; only an end strictly before the start is
        ' rejected. This check and the length prompt below run before the IsValid test, so they
        ' use whatever values were read.
        If dtmEndTime < dtmStartTime Then
            MsgBox(tlFensavo.Tl(6668), MsgBoxStyle.Critical, tlFensavo.Tl(4017))

            Return
        End If

        Dim dubdays As Double
        ' TotalDays is fractional. From 08:00 to 08:00 the next day it gives 1.0, so the user is
        ' asked to confirm. From 08:00 to 07:59 the next day it gives about 0.999, so there is no
        ' prompt.
        dubdays = dtmEndTime.Subtract(dtmStartTime).TotalDays

        If dubdays >= 1 Then
            Dim result As MsgBoxResult
            result = MsgBox(tlFensavo.Tl(4530), MsgBoxStyle.YesNo, tlFensavo.Tl(4017))
            If result = MsgBoxResult.No Then
                Exit Sub
            End If
        End If


        If Not IsValid Then
            MsgBox(tlFensavo.Tl(3751), MsgBoxStyle.Exclamation, tlFensavo.Tl(4017))
            Exit Sub
        End If

        'Update / Create
        Dim create_select As String
        ' The service result is compared with the literal "OK". Any other text is treated as a
        ' failure, and nothing is reloaded or posted.
        create_select = CreateAdjustment(update, creation_type, intObjectType, dtmStartTime, dtmEndTime, intShift_code, objectid)


        If create_select = "OK" Then
            ' A reload starts only if the worker is idle. If a load is already running, no second
            ' load is queued, so the grids show what that running load fetches.
            If Not bgwLoad_calendar_adjustments.IsBusy Then
                bgwLoad_calendar_adjustments.RunWorkerAsync()
            End If


            'here we must create the event so another user updates there calendar.
            If (dtmStartTime <= Now) Then
                ' Only adjustments that start at or before the current time produce an event. The
                ' event dictionary describes which machines, calendars, departments, zones and
                ' categories other clients should recalculate for the period.
                Dim fensavoCreateEventTek = New GenericJsonDictionary
                Dim machine_from As String = ""
                Dim machine_to As String = ""
                ' Finds the lowest and highest lowercase machine number by string comparison, not
                ' numeric order. With "m10" and "m2", from is "m10" and to is "m2". The empty
                ' string marks "not yet set", so the first row fills both ends.
                For Each row As DataRow In dsMachines.Tables(0).Rows
                    Dim machineno As String = CStr(row("object_no"))
                    machineno = machineno.ToLower()
                    If machineno < machine_from OrElse machine_from = "" Then machine_from = machineno
                    If machineno > machine_to OrElse machine_to = "" Then machine_to = machineno
                Next
                Dim calendar_from As String = ""
                Dim calendar_to As String = ""
                ' Finds the lowest and highest calendar id the same way. Ids are compared as text,
                ' so "10" sorts before "9".
                For Each row As DataRow In dsCalendar.Tables(0).Rows
                    Dim calendarid As String = CStr(row("calendar_id"))
                    calendarid = calendarid.ToLower()
                    If calendarid < calendar_from OrElse calendar_from = "" Then calendar_from = calendarid
                    If calendarid > calendar_to OrElse calendar_to = "" Then calendar_to = calendarid
                Next
                fensavoCreateEventTek.Add("machine_from", machine_from)
                fensavoCreateEventTek.Add("machine_to", machine_to)
                fensavoCreateEventTek.Add("calendar_from", calendar_from)
                fensavoCreateEventTek.Add("calendar_to", calendar_to)
                fensavoCreateEventTek.Add("department_from", "")
                fensavoCreateEventTek.Add("department_to", "")
                fensavoCreateEventTek.Add("zone_from", "")
                fensavoCreateEventTek.Add("zone_to", "")
                fensavoCreateEventTek.Add("category_from", "")
                fensavoCreateEventTek.Add("category_to", "")
                'Add time from and time to
                fensavoCreateEventTek.Add("from_date", dtmStartTime.ToString("yyyy-MM-dd HH:mm:ss"))
                fensavoCreateEventTek.Add("to_date", dtmEndTime.ToString("yyyy-MM-dd HH:mm:ss"))
                ' For departments, zones, categories, machines and calendars, the range shrinks to
                ' the single saved object. Company (1) and line (7) adjustments keep the full
                ' machine and calendar ranges from the loops above, and leave the other ranges
                ' empty.
                Select Case intObjectType
                    Case 2
                        fensavoCreateEventTek.Item("department_from") = objectid
                        fensavoCreateEventTek.Item("department_to") = objectid
                    Case 3
                        fensavoCreateEventTek.Item("zone_from") = objectid
                        fensavoCreateEventTek.Item("zone_to") = objectid
                    Case 4
                        fensavoCreateEventTek.Item("category_from") = objectid
                        fensavoCreateEventTek.Item("category_to") = objectid
                    Case 5
                        fensavoCreateEventTek.Item("machine_from") = objectid
                        fensavoCreateEventTek.Item("machine_to") = objectid
                    Case 6
                        fensavoCreateEventTek.Item("calendar_from") = objectid
                        fensavoCreateEventTek.Item("calendar_to") = objectid
                    Case 1 'company
                        'doing nothing as of now
                End Select
                Dim JsonString = fensavoCreateEventTek.ToJson
                ' Posts the JSON with the company id, key and current time under the
                ' recreateCalendar name. The return value is not checked, so a failed post does
                ' not affect the saved adjustment.
                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, JsonString, "N", -1, "", "recreateCalendar")

            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds the SQL text for one adjustment and runs it through dratenex_sysadm_3_0, returning
    ''' that call's string result. Single quotes in objectId and creation_type are doubled to keep
    ''' the literals intact. Type and shift are concatenated as integers, and the dates use a fixed
    ''' format. The ByRef dates are only read here.
    ''' </summary>
    Private Function CreateAdjustment(ByVal update As Boolean, ByVal creation_type As String, ByVal type As Integer, ByRef start_date As Date, ByRef end_date As Date, ByVal shift As Integer, ByVal objectId As String) As String

        Dim str As String

        If update = True Then
            str = "update object_calendar_adjustments " & vbNewLine
            str = str & "set object_type = " & type & ", start_time = '" & start_date.ToString("yyyy-MM-dd HH:mm:ss") & "', end_time = '" & end_date.ToString("yyyy-MM-dd HH:mm:ss") & "', shift_code = " & shift & ", object_id = '" & Replace(objectId, "'", "''") & "' " & vbNewLine
            ' The update is limited to the selected_row record of the current company, so it
            ' cannot change another company's row even if the number matches.
            str = str & "where record_no = " & selected_row & " and company_id = '" & StrCompany_id & "' " & vbNewLine

        Else
            str = "insert into object_calendar_adjustments (company_id, object_type, object_id, start_time, end_time, shift_code, creation_type)" & vbNewLine
            str = str & "Values('" & StrCompany_id & "', " & type & ", '" & Replace(objectId, "'", "''") & "', '" & start_date.ToString("yyyy-MM-dd HH:mm:ss") & "', '" & end_date.ToString("yyyy-MM-dd HH:mm:ss") & "', " & shift & ", '" & Replace(creation_type, "'", "''") & "')" & vbNewLine

        End If

        ' When BolProxy is set, objws is replaced with the proxy before the call. The replacement
        ' persists, so the later event post in save_row also goes through it.
        If BolProxy = True Then objws = webservicelocal_proxy()
        CreateAdjustment = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, str)

    End Function

    ''' <summary>
    ''' Rebuilds every scheduler appointment from dsCalendar_adjustments. It needs the dataset to
    ''' have a table and both dictDepartments and dictShifts to be non-empty; otherwise it logs a
    ''' message and leaves the scheduler as it is. It is called last in RunWorkerCompleted, after
    ''' new data is assigned.
    ''' </summary>
    Private Sub update_calendar()

        Try

            If Not (dsCalendar_adjustments Is Nothing) AndAlso dsCalendar_adjustments.Tables.Count > 0 AndAlso dictDepartments.Count > 0 AndAlso dictShifts.Count > 0 Then
                logg("Update calendar, show data", Nothing, "yyyy-MM-dd HH:mm:ss", "")

                ' The storage is cleared before the rows are read, so the scheduler is a full
                ' rebuild, not a merge.
                scCalendar.Storage.Appointments.Clear()
                For Each row As DataRow In dsCalendar_adjustments.Tables(0).Rows

                    ' Each row has its own Try, so a row with a bad date or an unknown shift is
                    ' logged and skipped while the other rows are still shown.
                    Try

                        Dim apt As Appointment = Me.scCalendar.Storage.CreateAppointment(AppointmentType.Normal)
                        apt.Start = CDate(row("start_time"))
                        apt.End = CDate(row("end_time"))
                        logg("row.starttime = " & row("start_time"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        logg("apt.starttime = " & apt.Start, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                        Dim obj_description As String

                        ' If dictTypes is empty, no appointment is added, even though the storage
                        ' was already cleared.
                        If dictTypes.Count > 0 Then
                            ' Calendar (6) and line (7) ids are looked up as integers; the other
                            ' types use string keys. A row whose id is not in its dictionary is
                            ' not given a description in this pass.
                            Select Case (row("object_type"))
                                Case 1
                                    obj_description = dictTypes(1) & vbNewLine & StrCompany_id
                                Case 2
                                    If dictDepartments.ContainsKey(CStr(row("object_id"))) Then
                                        obj_description = dictTypes(2) & vbNewLine & row("object_id") & " - " & dictDepartments(CStr(row("object_id")))
                                    End If
                                Case 3
                                    If dictZones.ContainsKey(CStr(row("object_id"))) Then
                                        obj_description = dictTypes(3) & vbNewLine & row("object_id") & " - " & dictZones(CStr(row("object_id")))
                                    End If
                                Case 4
                                    If dictCategories.ContainsKey(CStr(row("object_id"))) Then
                                        obj_description = dictTypes(4) & vbNewLine & row("object_id") & " - " & dictCategories(CStr(row("object_id")))
                                    End If
                                Case 5
                                    If dictMachines.ContainsKey(CStr(row("object_id"))) Then
                                        obj_description = dictTypes(5) & vbNewLine & row("object_id") & " - " & dictMachines(CStr(row("object_id")))
                                    End If
                                Case 6
                                    If dictCalendars.ContainsKey(CInt(row("object_id"))) Then
                                        obj_description = dictTypes(6) & vbNewLine & row("object_id") & " - " & dictCalendars(CInt(row("object_id")))
                                    End If
                                Case 7
                                    If dictLines.ContainsKey(CInt(row("object_id"))) Then
                                        obj_description = dictTypes(7) & vbNewLine & row("object_id") & " - " & dictLines(CInt(row("object_id")))
                                    End If
                            End Select
                            apt.Description = obj_description
                            ' The subject shows the shift code and its name. A shift code missing
                            ' from dictShifts throws here, so that row is skipped by the row-level
                            ' catch.
                            apt.Subject = row("shift_code") & " - " & dictShifts(CInt(row("shift_code")))

                            Me.scCalendar.Storage.Appointments.Add(apt)
                        End If


                    Catch ex As Exception
                        logg("could not update calendar in frmCalerndar_adjustments - update_calendar (1), message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End Try

                Next
            Else
                logg("Update calendar, all data is not loaded. ", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            End If
        Catch ex As Exception
            logg("could not update calendar in frmCalerndar_adjustments - update_calendar, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Adds the two display-only columns that load_unbound_column_data fills. Each column is added
    ''' only if no column with that name exists, so repeated calls do not create duplicates.
    ''' </summary>
    Private Sub create_unbound_columns(ByRef gvView As GridView)
        Try
            If gvView.Columns("unbound_object_description") Is Nothing Then
                Dim col As New GridColumn
                col.UnboundType = DevExpress.Data.UnboundColumnType.Object
                col.Caption = "unbound_object_description"
                col.FieldName = "unbound_object_description"
                col.Name = "unbound_object_description"

                With col
                    .OptionsColumn.AllowEdit = False
                    .Visible = True
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    .OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
                End With

                gvView.Columns.Add(col)
            End If
            If gvView.Columns("unbound_object_type_description") Is Nothing Then
                Dim col As New GridColumn
                col.UnboundType = DevExpress.Data.UnboundColumnType.Object
                col.Caption = "unbound_object_type_description"
                col.FieldName = "unbound_object_type_description"
                col.Name = "unbound_object_type_description"
                col.MaxWidth = col.GetBestWidth

                With col
                    .OptionsColumn.AllowEdit = False
                    .Visible = True
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.None
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    .OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
                End With
                gvView.Columns.Add(col)
            End If

        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - add_unbound_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Supplies values for the unbound columns of both grids. The object description comes from the
    ''' dictionary that matches the row's object type, and the type description comes from
    ''' dictTypes. If a key is missing, no value is set and the cell stays empty.
    ''' </summary>
    Private Sub load_unbound_column_data(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvCalendar.CustomUnboundColumnData, gvAdmin.CustomUnboundColumnData
        Try
            If Not IsDBNull(e.Column.FieldName) Then
                ' Rows arrive as DataRowView because both grids are bound to DataTables in
                ' RunWorkerCompleted.
                Dim rowview As DataRowView = CType(e.Row, DataRowView)
                If e.Column.FieldName = "unbound_object_description" Then
                    Select Case rowview("object_type")

                        Case 1
                            ' The company row shows the company name here, while the scheduler
                            ' description uses the company id.
                            e.Value = StrCompany_name
                        Case 2
                            If dictDepartments.ContainsKey(CStr(rowview("object_id"))) Then
                                e.Value = dictDepartments(CStr(rowview("object_id")))
                            End If
                        Case 3
                            If dictZones.ContainsKey(CStr(rowview("object_id"))) Then
                                e.Value = dictZones(CStr(rowview("object_id")))
                            End If
                        Case 4
                            If dictCategories.ContainsKey(CStr(rowview("object_id"))) Then
                                e.Value = dictCategories(CStr(rowview("object_id")))
                            End If
                        Case 5
                            If dictMachines.ContainsKey(CStr(rowview("object_id"))) Then
                                e.Value = dictMachines(CStr(rowview("object_id")))
                            End If
                        Case 6
                            ' As in update_calendar, calendar and line ids must be converted to
                            ' integers before the lookup; the other types use strings.
                            If dictCalendars.ContainsKey(CInt(rowview("object_id"))) Then
                                e.Value = dictCalendars(CInt(rowview("object_id")))
                            End If
                        Case 7
                            If dictLines.ContainsKey(CInt(rowview("object_id"))) Then
                                e.Value = dictLines(CInt(rowview("object_id")))
                            End If
                    End Select


                ElseIf e.Column.FieldName = "unbound_object_type_description" Then
                    If dictTypes.ContainsKey(CInt(rowview("object_type"))) Then e.Value = dictTypes(CInt(rowview("object_type")))
                End If
            End If

        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - load_unbound_column_data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Sets the appointment tooltip to the shift subject and the object description that
    ''' update_calendar wrote.
    ''' </summary>
    Private Sub SchedulerControl1_AppointmentViewInfoCustomizing(sender As Object, e As DevExpress.XtraScheduler.AppointmentViewInfoCustomizingEventArgs)
        CType(e.ViewInfo, SelectableIntervalViewInfo).ToolTipText = (e.ViewInfo.Appointment.Subject & vbNewLine & e.ViewInfo.Appointment.Description)


    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only fetches data, touching no controls. It asks for
    ''' adjustments starting one month before now. If the return data is not valid,
    ''' dsCalendar_adjustments keeps its previous contents.
    ''' </summary>
    Private Sub bgwLoad_calendar_adjustments_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_calendar_adjustments.DoWork

        Try
            Dim DttStarttime = Now


            Dim jd = New FensavoJsonSendData(FensavoJsonFunctions.Functions.calendar_adjustments)
            jd.AddValue("start_time", Now.AddMonths(-1).ToString("yyyy-MM-dd HH:mm:ss"))
            jd.AddValue("feature", "get")
            jd.AddValue("use_multitable_date", True)
            Dim returnData As FensavoReturnData = jd.Execute
            If returnData.ValidReturnData Then

                dsCalendar_adjustments = returnData.GetReturnValue
            End If
            Dim DttEndtime As DateTime = Now
            Dim tspTime As TimeSpan = DttEndtime - DttStarttime
            logg("loading calendaradjustments took " & tspTime.TotalMilliseconds & "ms", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - bgwLoad_calendar_adjustments_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Runs after DoWork finishes. It filters the loaded adjustments, binds both grids, restores
    ''' their saved layouts, translates the headers and rebuilds the scheduler. The timestamps
    ''' measure each stage for the log.
    ''' </summary>
    Private Sub bgwLoad_calendar_adjustments_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_calendar_adjustments.RunWorkerCompleted

        Try


            Dim TimerStart As DateTime = Now

            ' Time conversion runs only when a dataset exists. The lines below read Tables(0)
            ' unconditionally, and any exception there is logged by the outer catch.
            If Not dsCalendar_adjustments Is Nothing Then convertFromLocalToDBTime(dsCalendar_adjustments)


            dvAdmin = New DataView(dsCalendar_adjustments.Tables(0))
            dvStandard = New DataView(dsCalendar_adjustments.Tables(0))
            ' Both views follow the same ceAdmin checkbox. When it is checked, only adjustments
            ' ending after now are kept; when it is unchecked, every fetched row is shown.
            If ceAdmin.Checked Then
                dvAdmin.RowFilter = "end_time > '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "'"
            Else
                dvAdmin.RowFilter = ""
            End If
            If ceAdmin.Checked Then
                dvStandard.RowFilter = "end_time > '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "'"
            Else
                dvStandard.RowFilter = ""
            End If

            ' ToTable copies the filtered rows into new tables, so the grids are bound to
            ' snapshots and later filter changes on the views do not reach them.
            gcCalendar.DataSource = dvStandard.ToTable
            gcAdmin.DataSource = dvAdmin.ToTable


            Dim TimerBeforeLayout As DateTime = Now
            ' Saved layouts are restored after rebinding, so column settings apply to the new data
            ' source.
            restore_xml_settings(gcCalendar, lhLayout_handler)
            Dim TimerAfterFirstLayout As DateTime = Now
            restore_xml_settings(gcAdmin, lhLayout_handler_admin)
            Dim TimerAfterSecondLayout As DateTime = Now

            translate_column_headers()


            ' The scheduler is rebuilt only after the grids, and uses the same converted dataset.
            update_calendar()

            Dim TimerEndTime As DateTime = Now
            ' The stage durations are derived from the checkpoints above. For example, the first
            ' span covers conversion and binding, and the last covers header translation and the
            ' scheduler rebuild.
            Dim tspPreOneTime As TimeSpan = TimerBeforeLayout - TimerStart
            Dim tspOneTime As TimeSpan = TimerAfterFirstLayout - TimerBeforeLayout
            Dim tspTwoTime As TimeSpan = TimerAfterSecondLayout - TimerAfterFirstLayout
            Dim tspEndOfCode As TimeSpan = TimerEndTime - TimerAfterSecondLayout
            Dim tspTotalTime As TimeSpan = TimerEndTime - TimerStart

            logg("loading calendaradjustments pre first restore took " & tspPreOneTime.TotalMilliseconds & "ms", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("loading calendaradjustments first restore xml took " & tspOneTime.TotalMilliseconds & "ms", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("loading calendaradjustments second restore xml took " & tspTwoTime.TotalMilliseconds & "ms", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("loading calendaradjustments post last restore took " & tspEndOfCode.TotalMilliseconds & "ms", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("loading calendaradjustments total time " & tspTotalTime.TotalMilliseconds & "ms", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - bgwLoad_calendar_adjustments_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' This handler and the three below take no action; the date and time editors are read only
    ''' when save_row runs.
    ''' </summary>
    Private Sub deStart_time_EditValueChanged(sender As Object, e As EventArgs) Handles deStart_time.EditValueChanged

    End Sub

    Private Sub teStart_time_EditValueChanged(sender As Object, e As EventArgs) Handles teStart_time.EditValueChanged

    End Sub

    Private Sub deEnd_time_EditValueChanged(sender As Object, e As EventArgs) Handles deEnd_time.EditValueChanged

    End Sub

    Private Sub teEnd_time_EditValueChanged(sender As Object, e As EventArgs) Handles teEnd_time.EditValueChanged

    End Sub

End Class
