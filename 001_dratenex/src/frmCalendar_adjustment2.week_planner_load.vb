' Keeps a pair of start/end date and time editors in order, asks for confirmation before handing
' an inherit-from-parent request for the selected grid row to a background worker, and drives a
' week-planner grid. Choosing a calendar fills the machine checklist from dsMachines. Loading, or
' changing the checks, fetches calendar slots and adjustments from the server into dsWeekPlanner,
' and UpdateMachineList turns them into one flag column and one record-number column per checked
' machine or line. The calendar and checked machine ids are saved to a per-user JSON file. On the
' first load, ReadWeekPlannerSettings, then SelectCalendarFromFile, then SelectMachinesFromFile
' restore them, each gated by the first-time flags.
Imports System.ComponentModel
Imports System.IO
Imports Newtonsoft.Json
Partial Public Class frmCalendar_adjustment2
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Variables"


#End Region

    ''' <summary>
    ''' Builds the start from the date of deStart_time plus the time of teStart_time with seconds
    ''' cut to 0, and the end the same way with seconds raised to 59. Only an end at or before the
    ''' start is changed. Example: start 10:15:30 becomes 10:15:00 and end 10:14:20 becomes
    ''' 10:14:59, which is earlier, so both end editors are set to 10:15:00.
    ''' </summary>
    Private Sub EditStartValue()
        '1] try to edit start value
        '2] if start<=end then set end = start
        Try
            ' bolUpdating stays True while the editors are written below, so a nested call made
            ' during those writes does nothing; bolStarted keeps the method inert until the form
            ' has set it.
            If bolStarted = True AndAlso bolUpdating = False Then
                '-set updating
                bolUpdating = True
                '-get start date
                Dim ldStart_date As Date = deStart_time.DateTime.Date
                ldStart_date = ldStart_date.Add(teStart_time.Time.TimeOfDay)
                ldStart_date = ldStart_date.AddSeconds(-ldStart_date.Second)
                '-get end date
                Dim ldEnd_date As Date = deEnd_time.DateTime.Date
                ldEnd_date = ldEnd_date.Add(teEnd_time.Time.TimeOfDay)
                ldEnd_date = ldEnd_date.AddSeconds(59 - ldEnd_date.Second)
                '-if start >= end then change value end to end = start
                If ldEnd_date <= ldStart_date Then
                    ldEnd_date = ldStart_date
                    deEnd_time.DateTime = ldEnd_date
                    teEnd_time.Time = ldEnd_date
                End If
            End If
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - EditStartValue, message: " & ex.Message)
        Finally
            ' Cleared in Finally so a logged exception does not leave later edits blocked.
            bolUpdating = False
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of EditStartValue, but on conflict the start follows the end, seconds included.
    ''' Example: end 09:00 becomes 09:00:59 and start 09:05 becomes 09:05:00, which is later, so the
    ''' start editors get 09:00:59.
    ''' </summary>
    Private Sub EditEndValue()
        '1] try to edit end value
        '2] if end<=start then set start = end
        Try
            If bolStarted = True AndAlso bolUpdating = False Then
                '-set updating
                bolUpdating = True
                '-get start date
                Dim ldStart_date As Date = deStart_time.DateTime.Date
                ldStart_date = ldStart_date.Add(teStart_time.Time.TimeOfDay)
                ldStart_date = ldStart_date.AddSeconds(-ldStart_date.Second)
                '-get end date
                Dim ldEnd_date As Date = deEnd_time.DateTime.Date
                ldEnd_date = ldEnd_date.Add(teEnd_time.Time.TimeOfDay)
                ldEnd_date = ldEnd_date.AddSeconds(59 - ldEnd_date.Second)
                '-if start >= end then change value start to start = end
                If ldEnd_date <= ldStart_date Then
                    ldStart_date = ldEnd_date
                    deStart_time.DateTime = ldStart_date
                    teStart_time.Time = ldStart_date
                End If
            End If
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - EditStartValue, message: " & ex.Message)
        Finally
            bolUpdating = False
        End Try
    End Sub


    ''' <summary>
    ''' The button stays disabled while the handler runs. It acts only when exactly one grid row is
    ''' selected, and sends the request only after a Yes answer and only if the worker is idle.
    ''' </summary>
    Private Sub btnApply_adjustment_Click(sender As Object, e As EventArgs) Handles btnApply_adjustment.Click
        '1] Check which object has been selected
        '2] Call function Inherit_parent

        btnApply_adjustment.Enabled = False

        Try
            If gvAdmin.SelectedRowsCount = 1 Then
                Dim drv As DataRow = gvAdmin.GetDataRow(gvAdmin.GetSelectedRows().First)
                '-get start/end date
                Dim strStart_date As String = CDate(drv.Item("start_time"))
                Dim strEnd_date As String = CDate(drv.Item("end_time"))
                '-get object type
                Dim strObject_type As String = drv.Item("object_type")
                '-get object_id
                Dim strData As String = drv.Item("object_id")
                Dim strShift As String = drv.Item("shift_code")
                Dim strText As String = tlFensavo.Tl(6778) & vbCrLf 'Do you want to inherit parent for following object:
                '-create text
                Dim strCall_type As String
                ' Maps the numeric object_type of the row to the call type sent to the server. A
                ' code outside 1 to 7 adds no label and leaves strCall_type as Nothing.
                Select Case strObject_type
                    Case "1"
                        strText &= tlFensavo.Tl(178) & ":" & strData 'Company
                        strCall_type = "COMPANY" '[COMPANY/DEPARTMENT/ZONE/CATEGORY/MACHINES/CALENDAR/LINE]
                    Case "2"
                        strText &= tlFensavo.Tl(2) & ":" & strData 'Department
                        strCall_type = "DEPARTMENT"
                    Case "3"
                        strText &= tlFensavo.Tl(331) & ":" & strData 'Zone
                        strCall_type = "ZONE"
                    Case "4"
                        strText &= tlFensavo.Tl(332) & ":" & strData 'Category
                        strCall_type = "CATEGORY"
                    Case "5"
                        strText &= tlFensavo.Tl(1) & ":" & strData 'Machine
                        strCall_type = "MACHINES"
                    Case "6"
                        strText &= tlFensavo.Tl(18) & ":" & strData 'Calendar
                        strCall_type = "CALENDAR"
                    Case "7"
                        strText &= tlFensavo.Tl(939) & ":" & strData 'Line
                        strCall_type = "LINE"
                End Select
                strText &= vbCrLf & tlFensavo.Tl(6781) & vbCrLf 'This will restore the values from the parent.
                strText &= vbCrLf
                strText &= tlFensavo.Tl(197) & ":" & strShift & vbCrLf
                strText &= tlFensavo.Tl(51) & ":" & strStart_date & vbCrLf  'DATE : 
                strText &= tlFensavo.Tl(53) & ":" & strEnd_date & vbCrLf  'END DATE : 
                strText &= tlFensavo.Tl(6779) 'Adjusments done to this object may be overwritten.
                '-ask for confirmation
                If MsgBox(strText, vbQuestion + vbYesNo, tlFensavo.Tl(2927) & "?") = vbYes Then
                    If bgwApply_adjustments.IsBusy = False Then

                        Dim strApplyparams = New apply_calendar_adjustments
                        strApplyparams.call_type = strCall_type
                        strApplyparams.strData = strData
                        strApplyparams.strFrom_date = strStart_date
                        strApplyparams.strTo_date = strEnd_date


                        strApplyparams.strUsername = usFensavo.Username
                        pbApply_adjustment.Visible = True
                        pbApply_adjustment.Value = 0
                        ' One hundredth of objws.Timeout, so a hundred ticks span the timeout; for
                        ' example a timeout of 30000 gives a 300 ms interval.
                        tmrApply_adjustments.Interval = objws.Timeout / 100
                        tmrApply_adjustments.Enabled = True
                        ' The parameter object is passed to the worker's DoWork handler as its
                        ' argument.
                        bgwApply_adjustments.RunWorkerAsync(strApplyparams)
                    Else
                        ' Reached when the worker is already busy: the progress bar and timer are
                        ' reset instead of starting a second run.
                        pbApply_adjustment.Visible = False
                        pbApply_adjustment.Value = 0
                        tmrApply_adjustments.Enabled = False
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in btnApply_adjustment_Click in frmRecreate_calendar, message : " & ex.Message)
        Finally
            ' Runs as soon as RunWorkerAsync returns, not when the background work ends.
            btnApply_adjustment.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' The grid is cleared because its machine columns belong to the previous calendar until data
    ''' is loaded again.
    ''' </summary>
    Private Sub cmbWeekPlannerCalendar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWeekPlannerCalendar.SelectedIndexChanged
        LoadMachineLines()
        gcWeekPlanner.DataSource = Nothing

    End Sub

    ''' <summary>
    ''' Rebuilds the machine checklist for the selected calendar from the first table of dsMachines.
    ''' If no calendar is selected or there are no machine rows, the list is left empty.
    ''' </summary>
    Private Sub LoadMachineLines()
        ccbeWeekPlannerMachines.Properties.Items.Clear()

        If Not cmbWeekPlannerCalendar.SelectedItem Is Nothing AndAlso dsMachines IsNot Nothing AndAlso
            dsMachines.Tables.Count > 0 AndAlso dsMachines.Tables(0).Rows.Count > 0 Then
            Dim strSelectedCalendar As String = CType(cmbWeekPlannerCalendar.SelectedItem, TextToValue).value
            Dim dvMachines As DataView = New DataView(dsMachines.Tables(0))

            ' Keeps a line only through its parent row and keeps machines without a line. For
            ' example, calendar 3 gives "shift_calendar = 3 and ([parent] = 'yes' or line_no is
            ' null)", with the value inserted unquoted.
            dvMachines.RowFilter = "shift_calendar = " & strSelectedCalendar & " and ([parent] = 'yes' or line_no is null) "


            dtWeekPlannerMachines = dvMachines.ToTable
            If dtWeekPlannerMachines IsNot Nothing Then
                For Each drwLocal As DataRow In dtWeekPlannerMachines.Rows
                    Dim sName As New MachineSetting("", "", "")
                    sName.MachineId = drwLocal("object_no")
                    sName.MachineDescription = drwLocal("object_description")
                    ' Standalone machines get an empty LineNo; UpdateMachineList uses that to
                    ' choose between machine and line columns.
                    sName.LineNo = IIf(IsDBNull(drwLocal("line_no")) = True, "", drwLocal("line_no"))
                    ccbeWeekPlannerMachines.Properties.Items.Add(sName)
                Next
            End If
            ' Restores the saved checks, but only on the first load after the saved calendar has
            ' been selected.
            SelectMachinesFromFile()
        End If
    End Sub

    Private Sub btnWeekPlannerLoadData_Click(sender As Object, e As EventArgs) Handles btnWeekPlannerLoadData.Click
        LoadWeeKPlanner()
        ' Saved after loading, so the file holds the calendar and machines that were just used.
        SaveWeekPlannerSelection()

    End Sub

    Private Sub SaveWeekPlannerSelection()
        Dim strJsonString As String

        Try
            Dim strUserFileName As String = Directory.GetCurrentDirectory & "\user_files\" & "WeekPlanner_" & usFensavo.Username & ".json"

            ' This local shadows the form's wpsSettings field, so saving does not change the
            ' settings that were read at startup.
            Dim wpsSettings As New WeekPlannerSettings
            wpsSettings.Calendar = CType(cmbWeekPlannerCalendar.SelectedItem, TextToValue).value
            For Each itlChecked As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbeWeekPlannerMachines.Properties.Items
                If itlChecked.CheckState = CheckState.Checked Then
                    wpsSettings.Machines.Add(CType(itlChecked.Value, MachineSetting).MachineId)
                End If
            Next

            strJsonString = JsonConvert.SerializeObject(wpsSettings)

            My.Computer.FileSystem.WriteAllText(strUserFileName, strJsonString, False)
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - SaveWeekPlannerSelection, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the file only while the saved calendar has not yet been applied. A missing or empty
    ''' file leaves wpsSettings as it was.
    ''' </summary>
    Private Sub ReadWeekPlannerSettings()
        Try
            Dim strUserFileName As String = Directory.GetCurrentDirectory & "\user_files\" & "WeekPlanner_" & usFensavo.Username & ".json"
            If bolWeekPlannerFirstTimeLoadedCalendarSelected = False Then
                If System.IO.File.Exists(strUserFileName) Then

                    Dim strJson As String

                    strJson = My.Computer.FileSystem.ReadAllText(strUserFileName)

                    If String.IsNullOrEmpty(strJson) = False Then
                        wpsSettings = JsonConvert.DeserializeObject(Of WeekPlannerSettings)(strJson)

                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - ReadWeekPlannerSettings, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the flag that lets SelectMachinesFromFile run, and later stops ReadWeekPlannerSettings
    ''' from reading the file again.
    ''' </summary>
    Private Sub SelectCalendarFromFile()
        Try
            If wpsSettings IsNot Nothing Then
                cmbWeekPlannerCalendar.SelectedItem = wpsSettings.Calendar
                bolWeekPlannerFirstTimeLoadedCalendarSelected = True
            End If
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - SelectCalendarFromFile, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Applies only once: bolWeekPlannerFirstTimeLoaded is set before the checks are restored, so
    ''' later calendar changes keep whatever the user chose. Items are matched to the saved list by
    ''' MachineId text.
    ''' </summary>
    Private Sub SelectMachinesFromFile()
        Try
            If bolWeekPlannerFirstTimeLoaded = False AndAlso bolWeekPlannerFirstTimeLoadedCalendarSelected = True Then

                If wpsSettings IsNot Nothing Then
                    bolWeekPlannerFirstTimeLoaded = True
                    '-check selected machines
                    For Each itlChecked As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbeWeekPlannerMachines.Properties.Items
                        Dim strValue As String = CType(itlChecked.Value, MachineSetting).MachineId
                        If wpsSettings.Machines.Contains(strValue) = True Then
                            itlChecked.CheckState = CheckState.Checked
                        End If

                    Next
                End If


            End If
        Catch ex As Exception
            logg("Error in frmCalendar_adjustments - SelectMachinesFromFile, message: " & ex.Message)

        End Try
    End Sub


    ''' <summary>
    ''' Sends the selected calendar and the start/stop moments to the server function
    ''' get_week_planner_dates. The reply replaces dsWeekPlanner only if it holds at least two
    ''' tables, and then the grid is rebuilt.
    ''' </summary>
    Private Sub LoadWeeKPlanner()
        Try
            Dim call_parameter = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_week_planner_dates)

            Dim ldStart_date As Date
            Dim ldStop_date As Date
            ' If an editor cannot supply a value, the error is swallowed and the date keeps its
            ' default of 1 January 0001 at midnight.
            Try
                ldStart_date = deWeekPlannerStartTime.DateTime.Date
                ldStart_date = ldStart_date.Add(teWeekPlannerStartTime.Time.TimeOfDay)
            Catch

            End Try
            Try
                ldStop_date = deWeekPlannerStopTime.DateTime.Date
                ldStop_date = ldStop_date.Add(teWeekPlannerStopTime.Time.TimeOfDay)
            Catch

            End Try
            '-call to server!
            Dim strCalendar As String
            '-get calendar
            If cmbWeekPlannerCalendar.SelectedItem IsNot Nothing Then
                strCalendar = CType(cmbWeekPlannerCalendar.SelectedItem, TextToValue).value
            Else
                ' The "no calendar selected" message is shown only when there are calendars to
                ' pick from; either way nothing is sent.
                If cmbWeekPlannerCalendar.Properties.Items.Count > 0 Then
                    MsgBox(tlFensavo.Tl(7071)) 'No calendar selected
                End If
                Exit Sub
            End If

            call_parameter.AddValue("calendar", strCalendar)
            call_parameter.AddValue("start_date", ldStart_date)
            call_parameter.AddValue("stop_date", ldStop_date)

            Dim rd = call_parameter.Execute()
            ' A non-zero call_code means the call failed; dsWeekPlanner and the grid keep their
            ' previous contents.
            If rd.call_code <> 0 Then
                'Error retreiving information from server 
                MsgBox(tlFensavo.Tl(6848))
                Exit Sub
            End If

            Dim dsData As DataSet = rd.GetReturnValue

            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 1 Then
                dsWeekPlanner = dsData
                UpdateMachineList()
            End If
        Catch ex As Exception
            logg("Exception occured in LoadWeeKPlanner, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Works on a copy of the "calendar" table, so each rebuild starts from the server rows and
    ''' never alters dsWeekPlanner. It needs both "calendar" and "calendar_adjustments" tables to
    ''' exist.
    ''' </summary>
    Private Sub UpdateMachineList()
        Dim intErrors As Integer = 0

        Dim lstMachines As New List(Of MachineSetting)
        If dsWeekPlanner IsNot Nothing AndAlso dsWeekPlanner.Tables.Count > 1 Then
            'Fill selection List
            For Each itlChecked As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbeWeekPlannerMachines.Properties.Items
                If itlChecked.CheckState = CheckState.Checked Then
                    lstMachines.Add(CType(itlChecked.Value, MachineSetting))
                End If
            Next

            ' Each checked standalone machine adds machine_<id> (Boolean, default True) and
            ' machine_adjustment_record_no_<id> (Integer, default -1). Each checked line adds the
            ' same pair named machine_line_<lineNo>. Columns that already exist are not added
            ' twice.
            Dim dt As DataTable = dsWeekPlanner.Tables("calendar").Copy
            'Add Machine Columns and Record_no columns
            For Each ms As MachineSetting In lstMachines
                If String.IsNullOrEmpty(ms.LineNo) = True Then
                    If dt.Columns.Contains("machine_" & ms.MachineId) = False Then
                        Dim c = New DataColumn("machine_" & ms.MachineId, GetType(Boolean))
                        c.DefaultValue = True
                        dt.Columns.Add(c)
                    End If
                    If dt.Columns.Contains("machine_adjustment_record_no_" & ms.MachineId) = False Then
                        Dim c = New DataColumn("machine_adjustment_record_no_" & ms.MachineId, GetType(Integer))
                        c.DefaultValue = -1
                        dt.Columns.Add(c)
                    End If
                Else
                    If dt.Columns.Contains("machine_line_" & ms.LineNo) = False Then
                        Dim c = New DataColumn("machine_line_" & ms.LineNo, GetType(Boolean))
                        c.DefaultValue = True
                        dt.Columns.Add(c)
                    End If
                    If dt.Columns.Contains("machine_line_adjustment_record_no_" & ms.LineNo) = False Then
                        Dim c = New DataColumn("machine_line_adjustment_record_no_" & ms.LineNo, GetType(Integer))
                        c.DefaultValue = -1
                        dt.Columns.Add(c)
                    End If

                End If
            Next

            'Fill values
            Dim dtCalAdjust As DataTable = dsWeekPlanner.Tables("calendar_adjustments").Copy

            'Single Machine
            '####################################################################
            If dtCalAdjust IsNot Nothing AndAlso dtCalAdjust.Rows.Count > 0 Then
                ' Only adjustments with creation_type "week_planner" are shown; every other row is
                ' counted in intErrors. Type 5 or 7 rows for unchecked objects, or with no slot of
                ' exactly the same times, are skipped without counting.
                For Each rw As DataRow In dtCalAdjust.Rows
                    Dim creation_type As String = IIf(IsDBNull(rw("creation_type")) = True, "", rw("creation_type"))
                    Dim adjObjecType As String = IIf(IsDBNull(rw("object_type")) = True, -1, rw("object_type"))
                    Dim adjObjectID As String = IIf(IsDBNull(rw("object_id")) = True, "", rw("object_id"))
                    Dim adjstart As Date = IIf(IsDBNull(rw("start_time")) = True, "", rw("start_time"))
                    Dim adjend As Date = IIf(IsDBNull(rw("end_time")) = True, "", rw("end_time"))
                    If (creation_type = "week_planner") Then
                        'machine
                        If (adjObjecType = "7" OrElse adjObjecType = "5") AndAlso adjObjectID <> "" Then

                            ' For a line (type 7) the object id doubles as the line number, so the
                            ' lookup object matches how LoadMachineLines built line items.
                            Dim mstMach As New MachineSetting(adjObjectID, "", IIf(adjObjecType = "7", adjObjectID, ""))
                            If lstMachines.Contains(mstMach) = True Then
                                For Each rwCal As DataRow In dt.Rows
                                    Dim calfrom As Date = IIf(IsDBNull(rwCal("start_time")) = True, "", rwCal("start_time"))
                                    Dim calend As Date = IIf(IsDBNull(rwCal("end_time")) = True, "", rwCal("end_time"))
                                    ' Only the first slot whose start and end both equal the
                                    ' adjustment's is marked. Example: a type 5 adjustment for
                                    ' machine 12 from 06:00 to 14:00 sets machine_12 to False and
                                    ' machine_adjustment_record_no_12 to its record_no, or -1 if
                                    ' record_no is null, on that slot.
                                    If calfrom = adjstart AndAlso calend = adjend Then
                                        If adjObjecType = "5" Then
                                            rwCal("machine_" & adjObjectID) = False
                                            rwCal("machine_adjustment_record_no_" & adjObjectID) = IIf(IsDBNull(rw("record_no")) = True, -1, rw("record_no"))
                                            Exit For
                                        ElseIf adjObjecType = "7" Then
                                            rwCal("machine_line_" & adjObjectID) = False
                                            rwCal("machine_line_adjustment_record_no_" & adjObjectID) = IIf(IsDBNull(rw("record_no")) = True, -1, rw("record_no"))
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If

                        End If
                    Else
                        intErrors = intErrors + 1
                    End If

                Next
            End If
            ' The unbound_ columns copy date, start_time and end_time into separate columns. A
            ' failure here is logged and the table is still bound to the grid.
            Try
                If dt.Columns.Contains("unbound_date") = False Then
                    dt.Columns.Add("unbound_date", GetType(Date))
                End If
                If dt.Columns.Contains("unbound_start_time") = False Then
                    dt.Columns.Add("unbound_start_time", GetType(Date))
                End If
                If dt.Columns.Contains("unbound_end_time") = False Then
                    dt.Columns.Add("unbound_end_time", GetType(Date))
                End If
                For Each rw As DataRow In dt.Rows
                    rw("unbound_date") = rw("date")
                    rw("unbound_start_time") = rw("start_time")
                    rw("unbound_end_time") = rw("end_time")
                Next
            Catch ex As Exception
                logg("Exception occured in frmCalendar_adjustment2 - UpdateMachineList when creating and filling unbound columes, message: " & ex.Message)
            End Try


            ' The grid is unbound first, and PopulateColumns then creates grid columns for the
            ' machine columns just added, before the saved layout held by
            ' lhLayout_handler_week_planner is applied.
            gcWeekPlanner.DataSource = Nothing
            gcWeekPlanner.DataSource = dt

            gcWeekPlanner.MainView.PopulateColumns()
            'hide non needed columns
            'Record_no
            RestoreWeekPlannerXmlSettings(gcWeekPlanner, lhLayout_handler_week_planner)
            ' Tells the user that adjustments of other creation types were left out.
            If intErrors <> 0 Then
                MsgBox(tlFensavo.Tl(7073)) 'Not all the adjustments have been loaded
            End If
        End If

    End Sub


    ''' <summary>
    ''' Every change to the checks fetches from the server again. UpdateMachineList runs a second
    ''' time here, even when LoadWeeKPlanner stopped early, in which case it rebuilds from the
    ''' previous dsWeekPlanner.
    ''' </summary>
    Private Sub ccbeWeekPlannerMachines_EditValueChanged(sender As Object, e As EventArgs) Handles ccbeWeekPlannerMachines.EditValueChanged
        Try
            LoadWeeKPlanner()
            UpdateMachineList()
        Catch ex As Exception
            logg("Exception occured in frmCalendar_adjustment2 - ccbeWeekPlannerMachines_EditValueChanged, message:" & ex.Message)
        End Try
    End Sub

End Class
