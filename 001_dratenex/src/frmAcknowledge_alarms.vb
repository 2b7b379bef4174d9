' Shows the user's open alarms and acknowledged alarms in two grids and lets the user acknowledge
' one open alarm. On load a background worker downloads the open alarms. When it finishes, the
' open grid is bound and a second worker downloads the acknowledged alarms, so the acknowledged
' list reloads after the open list. Each grid gets a layout restored from the user's overview XML
' file, or a default column set when that file is absent. The acknowledge and refresh buttons
' rerun the open-alarm worker, which chains to the acknowledged list again.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Public Class frmAcknowledge_alarms
    ''' <summary>
    ''' Written by the DoWork handler on the worker thread and read by the completion handler;
    ''' Nothing marks a failed download.
    ''' </summary>
    Private dsAlarm_list As DataSet
    Private dsAcknowledged_alarm_list As DataSet
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' One layout handler per grid, set up in load_form with the current user as owner and a
    ''' distinct function_name for each grid.
    ''' </summary>
    Private WithEvents lhLayout_handler_open As Layout_Handler
    Private WithEvents lhLayout_handler_acknowledged As Layout_Handler


    Private Sub load_form() Handles MyBase.Load
        Try

            ' The worker starts before ttTranslate and the layout handlers exist. The completion
            ' handler uses them, which relies on RunWorkerCompleted being posted to the UI thread
            ' and so running after this Load handler returns.
            If Not bgwLoad_open_alarms.IsBusy Then
                bgwLoad_open_alarms.RunWorkerAsync()
            End If

            Me.BringToFront()
            ttTranslate = New Translate_Tables
            ttTranslate.load_translation()
            lhLayout_handler_open = New Layout_Handler(gcAlarms)
            lhLayout_handler_open.Owner = usFensavo.Username
            lhLayout_handler_open.function_name = "open_alarms"
            lhLayout_handler_open.custom_overview_menu_name = "table"


            lhLayout_handler_acknowledged = New Layout_Handler(gcAcknowledged_alarms)
            lhLayout_handler_acknowledged.Owner = usFensavo.Username
            lhLayout_handler_acknowledged.function_name = "acknowledged_alarms"
            lhLayout_handler_acknowledged.custom_overview_menu_name = "table"

            translate_form()

        Catch ex As Exception
            ' Any failure here is only logged; the form still opens, possibly untranslated or
            ' without layout handlers.
            logg("Exception in frmAcknowledge_alarms - load_form, message: " & ex.Message)
        End Try


    End Sub

    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(2969) 'Open alarms
        lblHeader.Text = tlFensavo.Tl(2969) 'Open alarms
        tabpOpen_alarms.Text = tlFensavo.Tl(3114) 'Open alarms
        tabpAcknowledged_alarms.Text = tlFensavo.Tl(4292) 'Acknowledged alarms
        btnAcknowledge_larm.Text = tlFensavo.Tl(4293) 'Acknowledge alarm
        lblEmployee.Text = tlFensavo.Tl(2519) 'Employee
        btnRefresh.Text = tlFensavo.Tl(169)
    End Sub
#Region "open alarms"
    Private Sub download_open_alarms() Handles bgwLoad_open_alarms.DoWork
        Try
            ' Runs on the worker thread. Any exception sets the list to Nothing, so the completion
            ' handler clears the grid instead of showing the previous result.
            dsAlarm_list = objws.fensavo_get_open_alarms_for_machine_by_user(StrCompany_id, StrCompany_key, usFensavo.Username)
        Catch ex As Exception
            dsAlarm_list = Nothing
            logg("Exception in frmAcknowledge_alarms - download_open_alarms, message: " & ex.Message)
        End Try
    End Sub
    Private Sub fill_form_open_alarms() Handles bgwLoad_open_alarms.RunWorkerCompleted
        Try
            ' Unbinding first means a failed download leaves an empty grid rather than stale rows.
            gcAlarms.DataSource = Nothing

            If Not dsAlarm_list Is Nothing Then
                gcAlarms.DataSource = dsAlarm_list.Tables(0)
                ' False selects the open-alarm default columns. Captions are set after the layout
                ' restore, so the translated captions replace any caption stored in the layout.
                restore_xml_settings(gcAlarms, lhLayout_handler_open, False)
                For Each colm As DevExpress.XtraGrid.Columns.GridColumn In gvAlarms.Columns
                    colm.Caption = ttTranslate.translate(colm.FieldName)
                Next
            End If

            ' Chains the acknowledged download here, so it starts only after the open list has
            ' been handled. It is skipped if that worker is still running.
            If Not bgwLoad_closed_alarms.IsBusy Then
                bgwLoad_closed_alarms.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception in frmAcknowledge_alarms - fill_form_open_alarms, message: " & ex.Message)
        End Try
    End Sub

#End Region
#Region "acknowledged alarms"
    Private Sub download_acknowledged_alarms() Handles bgwLoad_closed_alarms.DoWork
        Try
            ' Same pattern as the open-alarm download: an exception leaves Nothing, and the grid
            ' is then cleared.
            dsAcknowledged_alarm_list = objws.fensavo_get_acknowledged_alarms_for_machine_by_user(StrCompany_id, StrCompany_key, usFensavo.Username)
        Catch ex As Exception
            dsAcknowledged_alarm_list = Nothing
            logg("Exception in frmAcknowledge_alarms - download_acknowledged_alarms, message: " & ex.Message)
        End Try


    End Sub
    Private Sub fill_form_acknowledged_alarms() Handles bgwLoad_closed_alarms.RunWorkerCompleted
        Try
            gcAcknowledged_alarms.DataSource = Nothing
            If Not dsAcknowledged_alarm_list Is Nothing Then
                gcAcknowledged_alarms.DataSource = dsAcknowledged_alarm_list.Tables(0)
                ' True selects the acknowledged default column set, with start and end times and
                ' the employee.
                restore_xml_settings(gcAcknowledged_alarms, lhLayout_handler_acknowledged, True)
                For Each colm As DevExpress.XtraGrid.Columns.GridColumn In gvAcknowledged_alarms.Columns
                    colm.Caption = ttTranslate.translate(colm.FieldName)
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmAcknowledge_alarms - fill_form_acknowledged_alarms, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Button"
    ''' <summary>
    ''' Acts only when exactly one open-alarm row is selected; with no row or several rows selected,
    ''' nothing happens and no message is shown.
    ''' </summary>
    Private Sub btnAcknowledge_larm_Click(sender As Object, e As EventArgs) Handles btnAcknowledge_larm.Click

        Try
            Dim strAlarm_id As String
            Dim strMachine_id As String
            Dim strAlarm_start_hour As String
            Dim empl As String
            ' Starts as True, so rows that need no employee check go straight to acknowledgement.
            Dim blvalidemployee As Boolean = True
            If gvAlarms.SelectedRowsCount = 1 Then

                Dim dr As DataRow = gvAlarms.GetDataRow(gvAlarms.GetSelectedRows(0))
                If Not dr Is Nothing Then
                    ' Only the exact value "yes" triggers employee verification. DBNull becomes
                    ' "no", and any other value also skips the check.
                    Dim strShow_employee As String = IIf(IsDBNull(dr("acknowledge_employee")), "no", dr("acknowledge_employee"))
                    empl = txtEmployee.Text
                    strAlarm_start_hour = IIf(IsDBNull(dr("alarm_start_hour")), "", dr("alarm_start_hour"))
                    strMachine_id = IIf(IsDBNull(dr("machine_id")), "", dr("machine_id"))
                    strAlarm_id = IIf(IsDBNull(dr("alarm_id")), "", dr("alarm_id"))
                    If strShow_employee = "yes" Then
                        blvalidemployee = objws.fensavo_verify_employee(StrCompany_id, StrCompany_key, strMachine_id, empl)
                    End If

                    If Not blvalidemployee Then
                        MsgBox(tlFensavo.Tl(730), MsgBoxStyle.Exclamation) 'No machine employee found for that number
                    Else

                        ' If the start hour, machine or alarm id is blank, the click silently does
                        ' nothing. The typed employee is sent even when it was not verified, and
                        ' it may be empty.
                        If strAlarm_start_hour <> "" And strMachine_id <> "" And strAlarm_id <> "" Then
                            Dim strResult As String = objws.fensavo_create_SF133_records_16_1_52(StrCompany_id, StrCompany_key, strAlarm_start_hour, strMachine_id, strAlarm_id, empl)
                            ' Any reply other than "failed" (compared case-insensitively, so
                            ' "FAILED" also fails) counts as success. Success reloads the open
                            ' list, which in turn reloads the acknowledged list.
                            If strResult.ToLower <> "failed" Then
                                If Not bgwLoad_open_alarms.IsBusy Then
                                    bgwLoad_open_alarms.RunWorkerAsync()
                                End If
                            Else
                                MsgBox(tlFensavo.Tl(4291), MsgBoxStyle.Exclamation) 'An error occurred

                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

            logg("Errors occurred in frmAcknowledge_alarm - btnAcknowledge_larm_Click message : " & ex.Message)

        End Try



    End Sub
#End Region
    ''' <summary>
    ''' Calls load_settings on the handler before it reads usFensavo.Overview_xml_filename, so which
    ''' file is checked depends on that call. A saved file is applied to the grid's main view.
    ''' Otherwise every column is hidden and six default columns are shown.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler, acknowledged As Boolean)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If


            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' The default path uses the first view in the grid's ViewCollection. If a named
                ' field is missing from the bound table, setup stops there and the error is
                ' logged, leaving the later columns hidden.
                Dim gvAlarms As GridView = CType(gcTable.ViewCollection(0), GridView)
                For Each gccol As DevExpress.XtraGrid.Columns.GridColumn In gvAlarms.Columns
                    gccol.Visible = False
                Next

                If Not gvAlarms Is Nothing Then
                    If acknowledged = False Then
                        gvAlarms.Columns("machine_id").Visible = True
                        gvAlarms.Columns("alarm_id").Visible = True
                        gvAlarms.Columns("alarm_description").Visible = True
                        gvAlarms.Columns("min_alarm_start_time").Visible = True
                        gvAlarms.Columns("min_alarm_start_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        ' "G" is the .NET general date/time pattern, short date plus long time in
                        ' the current culture.
                        gvAlarms.Columns("min_alarm_start_time").DisplayFormat.FormatString = "G"
                        gvAlarms.Columns("max_alarm_start_time").Visible = True
                        gvAlarms.Columns("max_alarm_start_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        gvAlarms.Columns("max_alarm_start_time").DisplayFormat.FormatString = "G"
                        gvAlarms.Columns("alarm_qty").Visible = True
                        ' Visible indexes 0 to 5 fix the left-to-right order of the six default
                        ' columns.
                        gvAlarms.Columns("machine_id").VisibleIndex = 0
                        gvAlarms.Columns("alarm_id").VisibleIndex = 1
                        gvAlarms.Columns("alarm_description").VisibleIndex = 2
                        gvAlarms.Columns("min_alarm_start_time").VisibleIndex = 3
                        gvAlarms.Columns("max_alarm_start_time").VisibleIndex = 4
                        gvAlarms.Columns("alarm_qty").VisibleIndex = 5

                    Else

                        gvAlarms.Columns("machine_id").Visible = True
                        gvAlarms.Columns("alarm_id").Visible = True
                        gvAlarms.Columns("alarm_description").Visible = True
                        gvAlarms.Columns("alarm_start_time").Visible = True
                        gvAlarms.Columns("alarm_start_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        gvAlarms.Columns("alarm_start_time").DisplayFormat.FormatString = "G"
                        gvAlarms.Columns("alarm_end_time").Visible = True
                        gvAlarms.Columns("alarm_end_time").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        gvAlarms.Columns("alarm_end_time").DisplayFormat.FormatString = "G"
                        gvAlarms.Columns("employee").Visible = True
                        gvAlarms.Columns("machine_id").VisibleIndex = 0
                        gvAlarms.Columns("alarm_id").VisibleIndex = 1
                        gvAlarms.Columns("alarm_description").VisibleIndex = 2
                        gvAlarms.Columns("alarm_start_time").VisibleIndex = 3
                        gvAlarms.Columns("alarm_end_time").VisibleIndex = 4
                        gvAlarms.Columns("employee").VisibleIndex = 5
                    End If
                End If
                ' Fits columns to their content, then turns off auto width so the fitted widths
                ' are kept instead of stretched to the grid width.
                gvAlarms.BestFitColumns()
                gvAlarms.OptionsView.ColumnAutoWidth = False
            End If
        Catch ex As Exception

            logg("Errors occurred in frmAcknowledge_alarms - load_xml_settings message : " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Reloads both lists through the worker chain. A click while the open-alarm worker is busy is
    ''' ignored.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        If Not bgwLoad_open_alarms.IsBusy Then
            bgwLoad_open_alarms.RunWorkerAsync()
        End If
    End Sub
End Class
