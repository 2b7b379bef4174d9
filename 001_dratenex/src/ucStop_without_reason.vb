' A user control that lists, per machine, stops without a reason for a chosen department and
' date-time window, and passes one chosen machine and that window to a listener through an event.
' load_stop_without_reason prepares the control: it fills the department list, sets default dates
' and time masks, and clears the grid. btnShow_list_Click then queries the web service, binds the
' first returned table, captions its columns and applies the saved or default layout. The
' date-change handler keeps both ends of the window no later than now and the start no later than
' the end.
Imports DevExpress.XtraGrid.Columns

Public Class ucStop_without_reason
    ''' <summary>
    ''' Raised only from btnShow_stop_Click, carrying the combined date-time ends and the machine_id
    ''' of the focused row.
    ''' </summary>
    Public Event eventShow_stop_without_reason(ByVal dateFrom As DateTime, ByVal dateTom As DateTime, ByVal machine As String)

    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' Bound to gcStops in the constructor; restore_xml_settings calls its load_settings before
    ''' applying a layout.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler

    Public Sub New(ByVal strUsername As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ttTranslate = New Translate_Tables
        ' ttTranslate serves init_columns for column captions, while translate_form takes its
        ' labels from tlFensavo.
        ttTranslate.load_translation()
        translate_form()

        lhLayout_handler = New Layout_Handler(gcStops)
        lhLayout_handler.Owner = strUsername
        lhLayout_handler.function_name = "client_stop_without_reason_table"
        lhLayout_handler.custom_overview_menu_name = "table"
    End Sub

    Private Sub translate_form()
        lblDepartment.Text = tlFensavo.Tl(2)
        lblFrom.Text = tlFensavo.Tl(1015)
        lblTom.Text = tlFensavo.Tl(1072)
        btnShow_list.Text = tlFensavo.Tl(516)
        btnShow_stop.Text = tlFensavo.Tl(3472)

        groupStop_without.Text = tlFensavo.Tl(1003)
        groupStop_without_grid.Text = tlFensavo.Tl(1003)
    End Sub

    Private Sub btnShow_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow_stop.Click
        Dim dateFrom As DateTime, dateTom As DateTime, machine As String
        ' Exactly one selected row is required, but the machine is read from the focused row, so
        ' selection and focus are taken to be the same row.
        If gvStops.SelectedRowsCount = 1 Then
            ' Date ticks plus time-of-day ticks give one moment, e.g. a date at midnight plus
            ' 08:30:00 yields 08:30 on that day; this relies on the date control holding midnight.
            dateFrom = New Date(dtpDate_from.DateTime.Ticks + dtpTime_from.Time.Ticks)
            dateTom = New Date(dtpDate_tom.DateTime.Ticks + dtpTime_tom.Time.Ticks)
            machine = gvStops.GetFocusedDataRow()("machine_id")
            RaiseEvent eventShow_stop_without_reason(dateFrom, dateTom, machine)
        Else
            MsgBox("Måste välja en")
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when the range is rejected or an exception is logged, since those paths
    ''' never reach Return.
    ''' </summary>
    Public Function btnShow_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) As DataSet Handles btnShow_list.Click
        Try
            Dim dateFrom As DateTime, dateTom As DateTime, ds As DataSet, cbx_item As TextToValue, department As String
            dateFrom = New Date(dtpDate_from.DateTime.Ticks + dtpTime_from.Time.Ticks)
            dateTom = New Date(dtpDate_tom.DateTime.Ticks + dtpTime_tom.Time.Ticks)
            ' Only the date parts are compared, so times are ignored: day 1 to day 15 is 14 days
            ' and passes, day 1 to day 16 is 15 and is rejected.
            If DateDiff(DateInterval.Day, dtpDate_from.DateTime, dtpDate_tom.DateTime) > 14 Then
                MsgBox(tlFensavo.Tl(1004), vbExclamation + vbOKOnly, tlFensavo.Tl(423))
                Exit Function
            End If
            ' With no department selected, department stays Nothing and is sent to the service as
            ' is.
            cbx_item = TryCast(cbxDepartment.SelectedItem, TextToValue)
            If cbx_item IsNot Nothing Then
                department = cbx_item.value
            End If
            ' Both ends are sent as 24-hour text without time zone.
            ds = objws.fensavo_get_stop_without_stopreason_2_4_I_15_2_37(StrCompany_id, StrCompany_key, 1, frmClient.usClient.Username, department, "", dateFrom.ToString("yyyy-MM-dd HH:mm:ss"), dateTom.ToString("yyyy-MM-dd HH:mm:ss"))
            If ds IsNot Nothing Then
                convertFromLocalToDBTime(ds)
                gcStops.DataSource = ds.Tables(0)
                ' Captions are set before the layout is applied, so a restored layout sees
                ' translated columns.
                init_columns()
                restore_xml_settings(gcStops, lhLayout_handler)
            End If
            Return ds
        Catch ex As Exception
            logg("Exception in ucStop_without_reason - btnShow_list_Click, message: " & ex.Message)
        End Try
    End Function

    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            Dim grid_table As DevExpress.XtraGrid.Views.Grid.GridView
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If
            ' When the overview file exists the whole saved layout is applied; otherwise every
            ' column is hidden and only machine_id, machine_description and number_of_stops are
            ' shown in that order. A missing column here throws, and the catch logs it with
            ' earlier columns already hidden.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                grid_table = gcTable.ViewCollection.Item(0)
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In grid_table.Columns
                    col.Visible = False
                Next
                grid_table.Columns("machine_id").Visible = True
                grid_table.Columns("machine_description").Visible = True
                grid_table.Columns("number_of_stops").Visible = True

                grid_table.Columns("machine_id").VisibleIndex = 0
                grid_table.Columns("machine_description").VisibleIndex = 1
                grid_table.Columns("number_of_stops").VisibleIndex = 2
            End If
        Catch ex As Exception
            logg("Errors occurred in ucStop_without_reason - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    Private Sub init_columns()
        Try
            For Each col As GridColumn In gvStops.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
            Next
            gvStops.BestFitColumns()
        Catch ex As Exception
            logg("Exception in ucStop_without_reason - init_columns, message: " & ex.Message)
        End Try
    End Sub

    Public Sub load_stop_without_reason()
        Try
            Dim department As String, ds As DataSet
            Dim tVal As Object
            ' The earlier choice is read before the list is cleared; index 0 is picked only when
            ' nothing was selected beforehand.
            tVal = TryCast(cbxDepartment.SelectedItem, TextToValue)
            If tVal IsNot Nothing Then
                department = tVal.value
            End If
            cbxDepartment.Properties.Items.Clear()
            ds = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)
            If ds_is_valid(ds) Then
                convertFromLocalToDBTime(ds)
                For Each row As DataRow In ds.Tables(0).Rows
                    Dim code As String, description As String
                    code = IIf(IsDBNull(row.Item("code")), Nothing, row.Item("code"))
                    description = IIf(IsDBNull(row.Item("description")), Nothing, row.Item("description"))
                    ' Rows lacking either code or description are left out; code is the value and
                    ' "code - description" the shown text.
                    If Not String.IsNullOrEmpty(code) And Not String.IsNullOrEmpty(description) Then
                        cbxDepartment.Properties.Items.Add(New TextToValue(code, code & " - " & description))
                    End If
                Next
            End If
            If department Is Nothing Then
                cbxDepartment.SelectedIndex = 0
            End If
            ' Together with the times set below, the default window runs from seven days ago at
            ' the current time to now, e.g. at 14:20 it spans seven days back at 14:20 to today
            ' 14:20.
            dtpDate_from.DateTime = [DateAndTime].DateAdd(DateInterval.Day, -7, Now).Date
            dtpDate_tom.DateTime = Now.Date

            dtpTime_from.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
            dtpTime_from.Properties.EditMask = "HH:mm:ss"
            dtpTime_from.Properties.Mask.UseMaskAsDisplayFormat = True

            dtpTime_tom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
            dtpTime_tom.Properties.EditMask = "HH:mm:ss"
            dtpTime_tom.Properties.Mask.UseMaskAsDisplayFormat = True


            dtpTime_from.EditValue = [DateAndTime].DateAdd(DateInterval.Hour, -24, Now).TimeOfDay
            dtpTime_tom.EditValue = Now.TimeOfDay
            ' The grid is emptied and showing a stop stays disabled until a row gains focus.
            gcStops.DataSource = Nothing
            btnShow_stop.Enabled = False
        Catch ex As Exception
            logg("Exception in ucStop_without_reason - load_stop_without_reason, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gvStop_reason_selection_changed(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvStops.FocusedRowChanged
        ' Any focus change enables the button; btnShow_stop_Click still checks that exactly one
        ' row is selected.
        btnShow_stop.Enabled = True
    End Sub

    ''' <summary>
    ''' Shared by all four date and time controls. Setting controls here raises these events again,
    ''' but the second pass finds nothing left to change.
    ''' </summary>
    Private Sub from_date_changed() Handles dtpTime_from.TextChanged, dtpDate_from.DateTimeChanged, dtpTime_tom.TextChanged, dtpDate_tom.DateTimeChanged
        Dim fromDate As DateTime, tomDate As DateTime
        ' A start in the future is reset to the current date and time.
        If dtpDate_from.DateTime.Ticks + dtpTime_from.Time.Ticks > Now.Ticks Then
            dtpDate_from.DateTime = Now.Date
            dtpTime_from.EditValue = Now.TimeOfDay
        End If
        If dtpDate_tom.DateTime.Ticks + dtpTime_tom.Time.Ticks > Now.Ticks Then
            dtpDate_tom.DateTime = Now.Date
            dtpTime_tom.EditValue = Now.TimeOfDay
        End If
        fromDate = New Date(dtpDate_from.DateTime.Ticks + dtpTime_from.Time.Ticks)
        tomDate = New Date(dtpDate_tom.DateTime.Ticks + dtpTime_tom.Time.Ticks)
        ' If the start is after the end, the end is moved to the start, e.g. from day 5 10:00 and
        ' to day 3 09:00 makes the end day 5 10:00.
        If System.DateTime.Compare(fromDate, tomDate) > 0 Then
            dtpTime_tom.Time = dtpTime_from.Time
            dtpDate_tom.DateTime = dtpDate_from.DateTime
        End If
    End Sub

    Public Sub SetStartDate(StartDate As DateTime)
        ' Only the date goes into the date control, at midnight; the time of day goes into the
        ' time control, matching how the ticks are added back together elsewhere.
        dtpDate_from.EditValue = New Date(StartDate.Year, StartDate.Month, StartDate.Day, 0, 0, 0)
        dtpTime_from.EditValue = StartDate.TimeOfDay
    End Sub
    Public Sub SetStopDate(StopDate As DateTime)
        dtpDate_tom.DateTime = New Date(StopDate.Year, StopDate.Month, StopDate.Day, 0, 0, 0)
        dtpTime_tom.EditValue = StopDate.TimeOfDay
    End Sub

    Public Sub SetDepartment(Department As String)
        cbxDepartment.SelectedItem = Department
    End Sub
End Class
