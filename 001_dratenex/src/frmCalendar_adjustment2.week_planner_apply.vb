' Manages the week planner grid of the calendar adjustment form, in which each row is a shift
' period and each machine or machine line has a checkbox column. Each checkbox column, such as
' machine_12 or machine_line_3, has a paired hidden column, machine_adjustment_record_no_12 or
' machine_line_adjustment_record_no_3, that holds an existing adjustment's record number or -1 if
' there is none. The grid layout is restored or built first. Users then edit checkboxes, and the
' update button turns each difference between checkbox and record number into a delete or create
' call before reloading the planner. Rows whose start time has passed are greyed and locked, and a
' background worker sends adjustments to the web service while a timer advances a progress bar.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Drawing
Imports System.ComponentModel
Imports DevExpress.Data

Partial Public Class frmCalendar_adjustment2
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Prepares the grid either from the saved XML layout or from a default layout built here.
    ''' Saved handler settings load only when both arguments exist; if gcTable is Nothing, the later
    ''' accesses throw and the catch logs the error.
    ''' </summary>
    Private Sub RestoreWeekPlannerXmlSettings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            Dim tStart = Now

            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                'Restore needed information
                lhLayout_handler.load_settings()
            End If


            tStart = Now

            'Change captions

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                ' A restored layout can hide columns, so machine and machine line columns are
                ' forced visible again afterwards.
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)

                Dim tmpgrid As GridView = gcTable.ViewCollection(0)

                'Make all machine columns visible
                For Each tmpColumn As GridColumn In tmpgrid.Columns

                    If tmpColumn.FieldName.StartsWith("machine_") And Not tmpColumn.FieldName.Contains("_adjustment_record_no_") Then
                        tmpColumn.Visible = True
                    End If
                Next

                ' The machine_line_ test must come before the machine_ test because
                ' "machine_line_3" also starts with "machine_". Example captions: machine_line_3
                ' becomes Tl(939) & " 3", machine_7 becomes Tl(1) & " 7", and unbound_date becomes
                ' the translation of "date".
                For Each tmpColumn As GridColumn In tmpgrid.Columns

                    If tmpColumn.FieldName.StartsWith("machine_line_") And Not tmpColumn.FieldName.Contains("_adjustment_record_no_") Then
                        tmpColumn.Caption = tlFensavo.Tl(939) & " " & tmpColumn.FieldName.Replace("machine_line_", "")
                    ElseIf tmpColumn.FieldName.StartsWith("machine_") And Not tmpColumn.FieldName.Contains("_adjustment_record_no_") Then
                        tmpColumn.Caption = tlFensavo.Tl(1) & " " & tmpColumn.FieldName.Replace("machine_", "")

                    ElseIf tmpColumn.FieldName.StartsWith("unbound_") Then
                        tmpColumn.Caption = ttTranslate.translate(tmpColumn.FieldName.Replace("unbound_", ""))
                    Else
                        tmpColumn.Caption = ttTranslate.translate(tmpColumn.FieldName)
                    End If
                Next
            Else

                Dim tmpgrid As GridView = gcTable.ViewCollection(0)


                'Make all machine columns visible
                For Each tmpColumn As GridColumn In tmpgrid.Columns
                    ' Record number columns only hold bookkeeping for the update button, so they
                    ' stay hidden; every other column is shown before the explicit hides below.
                    If tmpColumn.FieldName.Contains("_adjustment_record_no_") Then
                        tmpColumn.Visible = False
                    Else
                        tmpColumn.Visible = True
                    End If

                    ' Only the machine and machine line checkbox columns stay editable, and every
                    ' other column is made read-only.
                    If tmpColumn.FieldName.StartsWith("machine_") And Not tmpColumn.FieldName.Contains("_adjustment_record_no_") And Not tmpColumn.FieldName.StartsWith("machine_line_adjustment_record_no_") Then
                        tmpColumn.OptionsColumn.ReadOnly = False
                    Else
                        tmpColumn.OptionsColumn.AllowEdit = False
                        tmpColumn.OptionsColumn.ReadOnly = True
                    End If

                Next

                ' The raw key, date and time columns are hidden, and their unbound_ counterparts
                ' are shown, formatted and ordered instead.
                tmpgrid.Columns("company_id").Visible = False
                tmpgrid.Columns("day_type").Visible = False
                tmpgrid.Columns("calendar_id").Visible = False
                tmpgrid.Columns("date").Visible = False

                tmpgrid.Columns("start_time").Visible = False
                tmpgrid.Columns("end_time").Visible = False

                tmpgrid.Columns("unbound_date").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                ' "d" shows a short date, and "T" below shows a long time, so seconds are visible.
                tmpgrid.Columns("unbound_date").DisplayFormat.FormatString = "d"
                tmpgrid.Columns("unbound_start_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                tmpgrid.Columns("unbound_start_time").DisplayFormat.FormatString = "T"
                tmpgrid.Columns("unbound_end_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                tmpgrid.Columns("unbound_end_time").DisplayFormat.FormatString = "T"

                tmpgrid.Columns("unbound_date").VisibleIndex = 0
                tmpgrid.Columns("shift_code").VisibleIndex = 1
                tmpgrid.Columns("shift_description").VisibleIndex = 2
                ' Sorting by start time puts the shifts in chronological order, which the smart
                ' selection neighbour search and the greying of past rows read naturally against.
                tmpgrid.Columns("unbound_start_time").SortOrder = ColumnSortOrder.Ascending
                tmpgrid.Columns("unbound_start_time").VisibleIndex = 3
                tmpgrid.Columns("unbound_end_time").VisibleIndex = 4

                'Change captions

                For Each tmpColumn As GridColumn In tmpgrid.Columns

                    If tmpColumn.FieldName.StartsWith("machine_line_") And Not tmpColumn.FieldName.Contains("_adjustment_record_no_") Then
                        tmpColumn.Caption = tlFensavo.Tl(939) & " " & tmpColumn.FieldName.Replace("machine_line_", "")

                    ElseIf tmpColumn.FieldName.StartsWith("machine_") And Not tmpColumn.FieldName.Contains("_adjustment_record_no_") Then
                        tmpColumn.Caption = tlFensavo.Tl(1) & " " & tmpColumn.FieldName.Replace("machine_", "")
                    ElseIf tmpColumn.FieldName.StartsWith("unbound_") Then
                        tmpColumn.Caption = ttTranslate.translate(tmpColumn.FieldName.Replace("unbound_", ""))
                    Else
                        tmpColumn.Caption = ttTranslate.translate(tmpColumn.FieldName)
                    End If
                Next

                'Best fit columns
                tmpgrid.BestFitColumns()
                ' Turning off auto width keeps the best-fit widths; otherwise the columns would be
                ' stretched to fill the view.
                tmpgrid.OptionsView.ColumnAutoWidth = False


            End If

        Catch ex As Exception
            logg("Errors occurred in frmCalendar_adjustment2 - RestoreWeekPlannerXmlSettings message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub


    ''' <summary>
    ''' Compares every data row's checkboxes with their record number columns and applies the
    ''' differences. A checked cell with a record number other than -1 deletes that adjustment, and
    ''' an unchecked cell with -1 creates one for the row's start_time to end_time. Example:
    ''' machine_12 = False with machine_adjustment_record_no_12 = -1 calls CreateAdjustment with
    ''' call type 5 and machine id "12". Cells that already agree cause no call.
    ''' </summary>
    Private Sub btnWeekPlannerUpdate_Click(sender As Object, e As EventArgs) Handles btnWeekPlannerUpdate.Click
        Try

            For i As Integer = 0 To gvWeekPlanner.DataRowCount - 1

                Dim dr As DataRow = gvWeekPlanner.GetDataRow(i)

                Dim strMachine As String = ""
                Dim strMachineLine As String = ""

                For Each col As DataColumn In dr.Table.Columns

                    Dim strColumn As String = col.ColumnName


                    ' These are reset for each column so a value from the previous column cannot
                    ' trigger a call for a non-machine column.
                    strMachine = ""
                    strMachineLine = ""

                    'Check if it is a machine
                    If strColumn.StartsWith("machine_line_") And Not strColumn.Contains("_adjustment_record_no_") Then
                        strMachineLine = strColumn.Replace("machine_line_", "")
                    ElseIf strColumn.StartsWith("machine_") And Not strColumn.Contains("_adjustment_record_no_") Then
                        strMachine = strColumn.Replace("machine_", "")
                    End If

                    ' These are read for every column, including non-machine ones. If either
                    ' cannot be converted, the exception ends the whole loop, calls already made
                    ' stay applied, and the reload below is skipped.
                    Dim tStart As DateTime = dr("start_time")
                    Dim tEnd As DateTime = dr("end_time")

                    If Not String.IsNullOrEmpty(strMachine) Then
                        Dim tMachine_id = strMachine
                        Dim call_type = 5

                        If dr(col) = True AndAlso dr("machine_adjustment_record_no_" & strMachine) <> -1 Then

                            Dim record_no As Integer = CInt(dr("machine_adjustment_record_no_" & tMachine_id))
                            DeleteAdjustment(record_no)


                        ElseIf dr(col) = False AndAlso dr("machine_adjustment_record_no_" & strMachine) = -1 Then
                            CreateAdjustment(False, "week_planner", call_type, tStart, tEnd, 0, tMachine_id)
                        End If


                    ElseIf Not String.IsNullOrEmpty(strMachineLine) Then
                        Dim tMachine_line_id = strMachineLine
                        ' Machine lines use call type 7 and their own record number column, and
                        ' otherwise follow the same rule as machines.
                        Dim call_type = 7

                        If dr(col) = True AndAlso dr("machine_line_adjustment_record_no_" & strMachineLine) <> -1 Then

                            Dim record_no As Integer = CInt(dr("machine_line_adjustment_record_no_" & tMachine_line_id))
                            DeleteAdjustment(record_no)

                        ElseIf dr(col) = False AndAlso dr("machine_line_adjustment_record_no_" & strMachineLine) = -1 Then
                            CreateAdjustment(False, "week_planner", call_type, tStart, tEnd, 0, tMachine_line_id)
                        End If
                    End If

                Next


            Next

            'Reload planner
            LoadWeeKPlanner()

        Catch ex As Exception
            logg("Errors occurred in frmCalendar_adjustment2 - gvWeekPlanner_CellValueChanged message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub


    ''' <summary>
    ''' Handles the layout handler's check or uncheck all event for one column. Only rows whose
    ''' start time is still in the future are changed, which matches the rows the editor allows.
    ''' Values are written to the DataTable only and reach the server when the update button is
    ''' pressed.
    ''' </summary>
    Private Sub evtCheckUncheckAll(columnName As String, checked As Boolean) Handles lhLayout_handler_week_planner.evtCheckUnchekAll

        Try
            If Not String.IsNullOrEmpty(columnName) Then
                If Not gvWeekPlanner.DataSource Is Nothing Then
                    If CType(gcWeekPlanner.DataSource, DataTable).Columns.Contains(columnName) Then
                        For i As Integer = 0 To gvWeekPlanner.DataRowCount - 1

                            Dim tmpDr = gvWeekPlanner.GetDataRow(i)

                            Dim tEnd As DateTime = tmpDr("unbound_start_time")
                            If Now < tEnd Then
                                tmpDr(columnName) = checked
                            End If


                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in frmCalendar_adjustment2 - evtCheckUncheckAll message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub


    ''' <summary>
    ''' Blocks editing in the focused row once its start time has passed, so past shifts cannot be
    ''' changed by hand.
    ''' </summary>
    Private Sub gvWeekPlanner_ShowingEditor(sender As Object, e As ComponentModel.CancelEventArgs) Handles gvWeekPlanner.ShowingEditor
        Try
            Dim t_end As DateTime = gvWeekPlanner.GetRowCellValue(gvWeekPlanner.FocusedRowHandle, "unbound_start_time")
            If t_end < Now Then e.Cancel = True
        Catch ex As Exception
            logg("Errors occurred in frmCalendar_adjustment2 - gvWeekPlanner_ShowingEditor message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub

    ''' <summary>
    ''' Greys rows under the same start time test that the editor uses, so grey rows are exactly the
    ''' locked ones.
    ''' </summary>
    Private Sub gvWeekPlanner_RowStyle(sender As Object, e As RowStyleEventArgs) Handles gvWeekPlanner.RowStyle
        Try
            Dim t_end As DateTime = gvWeekPlanner.GetRowCellValue(e.RowHandle, "unbound_start_time")
            If Now > t_end Then
                e.Appearance.BackColor = Color.LightGray
            End If
        Catch ex As Exception
            logg("Errors occurred in frmCalendar_adjustment2 - gvWeekPlanner_RowStyle message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub


    ''' <summary>
    ''' With smart selection on, the value being entered is copied to rows of the same shift code
    ''' that touch this row in time. A row matches if it starts less than one minute after this row
    ''' ends, or ends less than one minute before this row starts. Example: editing a row ending
    ''' 13:59:59 also sets a same-shift row starting 14:00:00. The edited row itself never matches
    ''' because both comparisons are strict.
    ''' </summary>
    Private Sub gvWeekPlanner_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvWeekPlanner.CellValueChanging
        Try
            If ceUseSmartSelection.Checked Then
                Dim dr As DataRow = gvWeekPlanner.GetDataRow(e.RowHandle)

                Dim tFrom As DateTime = dr("unbound_start_time")
                Dim tTo As DateTime = dr("unbound_end_time")
                Dim shift_code As Integer = dr("shift_code")

                For i As Integer = 0 To gvWeekPlanner.RowCount - 1
                    Dim dr0 As DataRow = gvWeekPlanner.GetDataRow(i)

                    Dim tFrom0 As DateTime = dr0("unbound_start_time")
                    Dim tTo0 As DateTime = dr0("unbound_end_time")

                    If CInt(dr0("shift_code")) = shift_code Then
                        If (tFrom0 > tTo AndAlso tFrom0 < tTo.AddMinutes(1)) OrElse
                            (tTo0 < tFrom AndAlso tTo0 > tFrom.AddMinutes(-1)) Then

                            ' e.Value is the pending editor value, so the neighbours receive the
                            ' new value before the edited cell commits its own.
                            dr0(e.Column.FieldName) = e.Value
                        End If
                    End If

                Next i

            End If
        Catch ex As Exception
            logg("Errors occurred in frmCalendar_adjustment2 - gvWeekPlanner_CellValueChanging message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and returns the web service result through e.Result. If the
    ''' argument is not an apply_calendar_adjustments, tmpData is Nothing, the property access
    ''' throws, and the catch reports False.
    ''' </summary>
    Private Sub bgwApply_adjustments_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwApply_adjustments.DoWork
        Try

            Dim tmpData As apply_calendar_adjustments = TryCast(e.Argument, apply_calendar_adjustments)

            e.Result = objws.fensavo_apply_calendar_adjustments(StrCompany_id,
                                                                 StrCompany_key,
                                                                 tmpData.call_type,
                                                                 tmpData.strFrom_date,
                                                                 tmpData.strTo_date,
                                                                 tmpData.strData,
                                                                 tmpData.strData,
                                                                 tmpData.strData,
                                                                 tmpData.strData,
                                                                 tmpData.strUsername,
                                                                 tmpData.strData)
        Catch ex As Exception
            logg("Exception in bgwApply_adjustments_DoWork, message : " & ex.Message, , "yyyy-MM-dd HH:mm:ss")
            e.Result = False
        End Try

    End Sub

    ''' <summary>
    ''' Runs back on the UI thread after the worker finishes. The bar is set to 100 and refreshed,
    ''' then the short sleep keeps the full bar visible before it is hidden. Only a worker error or
    ''' a Boolean False result shows the failure message, so any other result type counts as
    ''' success.
    ''' </summary>
    Private Sub bgwApply_adjustments_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwApply_adjustments.RunWorkerCompleted
        Try


            tmrApply_adjustments.Enabled = False
            pbApply_adjustment.Value = 100
            pbApply_adjustment.Refresh()
            System.Threading.Thread.Sleep(200)

            pbApply_adjustment.Visible = False

            If e.Error IsNot Nothing OrElse (TypeOf e.Result Is Boolean AndAlso Not CBool(e.Result)) Then
                DevExpress.XtraEditors.XtraMessageBox.Show(Me, "The calendar adjustments could not be applied.", "", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub tmrApply_adjustments_Tick(sender As Object, e As EventArgs) Handles tmrApply_adjustments.Tick
        Try
            ' Each tick advances the bar by one step until the completed handler stops the timer.
            ' The empty catch absorbs any failure of the increment, so the bar simply stops.
            pbApply_adjustment.Value = pbApply_adjustment.Value + 1
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads each lookup data set first so the adjustment loading worker starts with them
    ''' available. The IsBusy check avoids calling RunWorkerAsync on a worker that is already
    ''' running, which would throw.
    ''' </summary>
    Private Sub frmCalendar_adjustment2_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        dataManager.loadData(clsData.enmDataType.Department)
        dataManager.loadData(clsData.enmDataType.Zone)
        dataManager.loadData(clsData.enmDataType.Category)
        dataManager.loadData(clsData.enmDataType.Machine)
        dataManager.loadData(clsData.enmDataType.Shift)
        dataManager.loadData(clsData.enmDataType.Calendar)
        dataManager.loadData(clsData.enmDataType.MachineLine)

        If Not bgwLoad_calendar_adjustments.IsBusy Then
            bgwLoad_calendar_adjustments.RunWorkerAsync()
        End If
    End Sub


    ''' <summary>
    ''' Carries the parameters for one web service call to the background worker; every field,
    ''' call_type included, is passed as a string.
    ''' </summary>
    Private Class apply_calendar_adjustments
        Public Property call_type As String
        Public Property strFrom_date As String
        Public Property strTo_date As String
        Public Property strData As String
        Public Property strUsername As String
    End Class

    ''' <summary>
    ''' Pairs a machine with its description and line number.
    ''' </summary>
    <Serializable>
    Private Class MachineSetting
        Public MachineId As String
        Public MachineDescription As String
        Public LineNo As String

        Public Sub New(machineId As String, machineDescription As String, machineLine As String)
            Me.MachineId = machineId
            Me.MachineDescription = machineDescription
            LineNo = machineLine
        End Sub

        Public Overrides Function ToString() As String
            ' Example: machine id "12" with description "Press" gives "12 - Press".
            Return MachineId & " - " & MachineDescription
        End Function

        ''' <summary>
        ''' Equality depends on the other object. If the other setting has a line number, only line
        ''' numbers are compared; otherwise only machine ids are compared. A string is compared with
        ''' MachineId, and any other type is unequal. Because of this, two settings with different
        ''' machine ids but the same line number are equal.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Dim result As Boolean
            If TypeOf obj Is MachineSetting Then
                Dim other As MachineSetting = CType(obj, MachineSetting)
                If Not String.IsNullOrEmpty(other.LineNo) Then
                    result = other.LineNo = LineNo
                Else
                    result = other.MachineId = MachineId
                End If
            ElseIf TypeOf obj Is String Then
                result = MachineId = obj
            Else
                result = False
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Holds a calendar and a list of machine ids; the constructor creates an empty list so
    ''' Machines starts as an empty list rather than Nothing.
    ''' </summary>
    Private Class WeekPlannerSettings
        Public Calendar As String
        Public Machines As List(Of String)

        Public Sub New()
            Machines = New List(Of String)
        End Sub
    End Class

End Class
