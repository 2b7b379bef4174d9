' Shows a dotnetCHARTING report chart and lets the user drill down from it, driven by public
' fields the opener sets before the form is shown. Clicking a chart element works out a date
' window and a stop reason or machine from that element, then hands them to
' stopreason_stop_list_2. The mode flags BolMother and BolStopreason_analys decide what the grid
' and list buttons do. The grid button fills a frmReport_grid dialog with KPI rows or stop reason
' rows from the web service, and the list button lets the user pick stop reasons and redraws the
' chart from them. The shared arrStop_reason_report list carries the picked reasons from the
' picking dialog to these later queries.
Imports dotnetCHARTING.WinForms
Imports System.IO
Imports dratenex.modShared


''' <summary>
''' Load reads the mode flags only once, so BolMother, BolStopreason_analys, strCalling_app and
''' strDirect_display must be set before the form is shown.
''' </summary>
Public Class frmReports_graph
    ' advanced charting is incorporated
    Public BolClick As Boolean = False
    ''' <summary>
    ''' Used as the stop reason filter when a machine bar is clicked and the graph type is not a
    ''' stop group type.
    ''' </summary>
    Public StrStop_reason As String 'stop_reason is case sensitive   
    Public StrStop_reason_description As String 'stop_reason_description is case sensitive   
    ''' <summary>
    ''' A stop group click overwrites these in yyyy-MM-dd form, and show_stopreason_analys parses
    ''' them with CDate, so they must hold text CDate accepts.
    ''' </summary>
    Public StrStart_date As String
    Public StrStop_date As String
    ''' <summary>
    ''' KPI mode: enables the grid button, which then lists rows for DteDate and StrKPI_code. It is
    ''' checked before BolStopreason_analys both in Load and in the grid button handler.
    ''' </summary>
    Public BolMother As Boolean = False
    Public DteDate As Date
    Public StrKPI_code As String
    ''' <summary>
    ''' Stop reason analysis mode: enables both the grid button and the list button.
    ''' </summary>
    Public BolStopreason_analys As Boolean = False
    Public StrUsername As String
    Public StrHeading As String
    Public StrXaxis_text As String
    Public StrYaxis_text As String
    ''' <summary>
    ''' Passed unchanged to the chart module when the analysis chart is redrawn.
    ''' </summary>
    Public IntType_of_date As Integer
    ''' <summary>
    ''' Compared case-insensitively with ETOUCH in Load to show the exit and maximize buttons.
    ''' </summary>
    Public strCalling_app As String = ""
    Private x1_pos As Integer
    ''' <summary>
    ''' Despite the str prefix this is a Boolean; when it is True, Load repaints the chart at once.
    ''' </summary>
    Public strDirect_display As Boolean = False
    Private Sub frmReports_graph_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        Me.Close()
    End Sub

    ''' <summary>
    ''' The file name ends in a 14-digit year-to-second stamp, so two saves within the same second
    ''' get the same name.
    ''' </summary>
    Private Sub btnReport_graph_pdf_Click(sender As Object, e As System.EventArgs) Handles btnReport_graph_pdf.Click
        Dim strDate As String

        lblMessage.Text = tlFensavo.Tl(551) '"vänta..."
        strDate = Now.ToString("yyyyMMddHHmmss")
        modChart.print_chart_to_pdf(chReports, "fensavo_pdf" & strDate, True, Nothing)
        lblMessage.Text = ""
    End Sub
    ''' <summary>
    ''' Despite its name, this saves a PNG screen capture of the group box that holds the chart.
    ''' Activate and DoEvents run first so the form is in front and repainted, because
    ''' CopyFromScreen copies whatever pixels are on screen at that spot. The PNG is written
    ''' relative to the current directory and then opened.
    ''' </summary>
    Private Sub my_print_chart_to_pdf(ByVal the_chart As dotnetCHARTING.WinForms.Chart, ByVal file_name As String)
        ' ----------------------------------------------------
        ' save bitmap from chart to file
        ' ----------------------------------------------------

        Activate()
        Application.DoEvents()
        the_chart.FileName = file_name
        the_chart.FileManager.TempDirectory = Directory.GetCurrentDirectory & "\pdf"
        the_chart.ImageFormat = ImageFormat.Png

        Using bm As New Bitmap(Me.gpbReports_graph.Width, Me.gpbReports_graph.Height)

            Using g As Graphics = Graphics.FromImage(bm)
                ' PointToScreen turns the group box's top-left corner into screen coordinates so
                ' the copied rectangle lines up with the box.
                g.CopyFromScreen(Me.gpbReports_graph.PointToScreen(Point.Empty), Point.Empty, bm.Size)
            End Using

            bm.Save(file_name & ".png")
        End Using
        ' Process.Start on a file path opens it with the program registered for .png files.
        System.Diagnostics.Process.Start(file_name & ".png")
    End Sub

    ''' <summary>
    ''' Drill-down handler; chReports.HitTest reports which chart object was under the pointer. Any
    ''' exception is logged and swallowed, so a failed lookup simply leaves the click without
    ''' effect.
    ''' </summary>
    Private Sub chReports_Click(sender As Object, e As System.EventArgs) Handles chReports.Click
        Try

            If BolClick Then
                Dim dateStart As DateTime
                Dim dateEnd As DateTime
                ' In stop group graphs the element name carries the stop reason, and the date
                ' window comes from usFensavo.Intervall, not from the form's date fields.
                If usFensavo.graph_type = "stop_group" Or usFensavo.graph_type = "stop_group_department" Then
                    Dim machine_hitinfo As dotnetCHARTING.WinForms.HitTestInfo = chReports.HitTest
                    If TypeOf machine_hitinfo.Object Is Element Then
                        Dim machine_elem As Element = DirectCast(machine_hitinfo.Object, Element)
                        ' An Intervall not listed here leaves both dates at their default value,
                        ' DateTime.MinValue.
                        Select Case usFensavo.Intervall
                            Case "Today"
                                Try
                                    ' Today starts at the chosen machine's day break time; if the
                                    ' dictionary lookup or the time calculation throws, the window
                                    ' starts at midnight instead.
                                    dateStart = get_today_start_time(dictMachines.Item(usFensavo.Chosen_machine_id).Day_break_time)
                                Catch ex As Exception
                                    dateStart = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
                                End Try
                                dateEnd = Now
                            Case "1"
                                dateStart = DateAdd(DateInterval.Hour, -24, Now)
                                dateEnd = Now
                            Case "7"
                                dateStart = DateAdd(DateInterval.Day, -7, Now)
                                dateEnd = Now
                            Case "30"
                                dateStart = DateAdd(DateInterval.Day, -30, Now)
                                dateEnd = Now
                            Case "60"
                                dateStart = DateAdd(DateInterval.Day, -60, Now)
                                dateEnd = Now
                            Case "90"
                                dateStart = DateAdd(DateInterval.Day, -90, Now)
                                dateEnd = Now
                            Case "365"
                                dateStart = DateAdd(DateInterval.Day, -365, Now)
                                dateEnd = Now
                            Case "Prev Month"
                                ' For a click in month M, the window runs from the first day of
                                ' M-1 at 00:00:00 to one second before the first day of M, found
                                ' as that first day plus one month minus one second.
                                Dim prevMonth As Date = DateAdd(DateInterval.Month, -1, Now)
                                prevMonth = New Date(prevMonth.Year, prevMonth.Month, 1, 0, 0, 0)
                                dateStart = prevMonth
                                dateEnd = prevMonth.AddMonths(1).AddSeconds(-1)
                            Case "This Month"
                                dateStart = New Date(Now.Year, Now.Month, 1, 0, 0, 0)
                                dateEnd = Now
                            Case "Prev Week"
                                ' this_week_start_date(0) gives the start of the current week; the
                                ' previous week runs from seven days before that start to one
                                ' second before it.
                                Dim dteTmp As Date = this_week_start_date(0)
                                dateStart = dteTmp.AddDays(-7)
                                dateEnd = dteTmp.AddSeconds(-1)
                            Case "This Week"
                                dateStart = this_week_start_date(0)
                                dateEnd = Now
                        End Select
                        ' Only the date part is kept in the string fields, while the exact
                        ' DateTime values go to the drill-down call.
                        StrStart_date = dateStart.ToString("yyyy-MM-dd")
                        StrStop_date = dateEnd.ToString("yyyy-MM-dd")
                        ' Keeps the text before the first colon; a name with no colon is used
                        ' whole.
                        Dim strClicked_stop_reason As String = Split(machine_elem.Name, ":")(0)
                        ' stop_group filters by the chosen machine; stop_group_department instead
                        ' passes the chosen department in the first pair of filter arguments.
                        If usFensavo.graph_type = "stop_group" Then
                            stopreason_stop_list_2(dateStart, dateEnd, "", "", usFensavo.Chosen_machine_id, usFensavo.Chosen_machine_id,
                    "", "", usFensavo.Chosen_machine_description, usFensavo.Chosen_machine_description, "", "", "", "", "", "",
                    "", "", 1, "", 999, "", strClicked_stop_reason, "-", "-", "", "", 0, Nothing, Nothing, 0)
                        Else
                            stopreason_stop_list_2(dateStart, dateEnd, usFensavo.Chosen_department, usFensavo.Chosen_department,
                   "", "", usFensavo.Chosen_department_description, usFensavo.Chosen_department_description, "", "", "", "", "", "", "",
                   "", "", "", 1, "", 999, "", strClicked_stop_reason, "-", "-", "", "", 0, Nothing, Nothing, 0)
                        End If
                    End If

                Else
                    Dim hitinfo As dotnetCHARTING.WinForms.HitTestInfo = chReports.HitTest    ' Kolla om en maskin är klickad
                    If TypeOf hitinfo.Object Is Element Then
                        Dim strMachine_id As String = CType(hitinfo.Object, dotnetCHARTING.WinForms.Element).Name
                        ' An empty element name means the click missed a bar, so nothing is
                        ' opened.
                        If strMachine_id = "" Then ' check if we hit behind the machine bar
                        Else
                            logg("frmReports_graph - machine id: " & strMachine_id, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            ' Only for Today is the start replaced, by the clicked machine's day
                            ' break; every other interval keeps the StrStart_date the opener set.
                            ' Unlike the stop group branch, the time of day is kept here.
                            If usFensavo.Intervall = "Today" Then

                                Dim dteStart_date As DateTime
                                Try
                                    dteStart_date = get_today_start_time(dictMachines.Item(strMachine_id).Day_break_time)
                                Catch ex As Exception
                                    dteStart_date = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
                                End Try

                                StrStart_date = dteStart_date.ToString("yyyy-MM-dd HH:mm:ss")
                                logg("StrStart_date: " & StrStart_date, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            End If
                            ' Filters by the clicked machine id and the form's StrStop_reason,
                            ' using the date strings as they stand.
                            stopreason_stop_list_2(StrStart_date, StrStop_date, "", "", strMachine_id, strMachine_id,
                                  "", "", "", "",
                                  "", "", "", "", "", "", "", "", 1, "", 999, "", StrStop_reason, "-", "-", "", "", 0, Nothing, Nothing, 0)

                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Error chReports_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnReport_graph_grid_Click(sender As Object, e As System.EventArgs) Handles btnReport_graph_grid.Click
        ' BolMother is tested first, so when both flags are set the KPI grid wins.
        If BolMother Then
            show_kpi_grid()
        ElseIf BolStopreason_analys Then
            show_stop_reasons()

        End If
    End Sub
    ''' <summary>
    ''' Builds an OR filter from arrStop_reason_report. For example, reasons A and B give
    ''' (stop_reason = 'A' or stop_reason = 'B'), and any single quote inside a reason is doubled.
    ''' Matching rows fill a dialog whose OK button is hidden, with internal columns hidden and
    ''' headers translated.
    ''' </summary>
    Private Sub show_stop_reasons()
        Dim c_stop_reason As Integer
        Dim i_stop_reason As Integer
        Dim report_grid As New frmReport_grid
        Dim strStop_reasons As String = "(stop_reason = '"

        c_stop_reason = 0
        i_stop_reason = arrStop_reason_report.Count
        ' With an empty list no filter is built and the service is not called.
        If i_stop_reason > 0 Then
            For c_stop_reason = 0 To i_stop_reason - 1
                If c_stop_reason = 0 Then
                    strStop_reasons = strStop_reasons & Replace(Convert.ToString(arrStop_reason_report(c_stop_reason)), "'", "''") & "'"
                Else
                    strStop_reasons = strStop_reasons & " or stop_reason = '" & Replace(Convert.ToString(arrStop_reason_report(c_stop_reason)), "'", "''") & "'"
                End If
            Next
            strStop_reasons = strStop_reasons & ")"
        End If

        ' show in grid
        '
        Dim report_grid_data As DataSet
        ' With BolProxy set, the shared web service object is rebuilt before each call.
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If
        If i_stop_reason > 0 Then report_grid_data = objws.fensavo_report_stopreason_analys_selection(StrCompany_id, StrCompany_key, StrUsername, strStop_reasons)
        If report_grid_data Is Nothing Then
        Else
            ' The DataSet's times are converted in place before it is bound to the grid.
            convertFromLocalToDBTime(report_grid_data)

            report_grid.dgvReport_grid.DataSource = report_grid_data.Tables(0)
            report_grid.dgvReport_grid.Columns("company_id").Visible = False
            report_grid.dgvReport_grid.Columns("username").Visible = False
            report_grid.dgvReport_grid.Columns("type_of_date").Visible = False
            report_grid.dgvReport_grid.Columns("type_of_date_date").Visible = False
            report_grid.dgvReport_grid.Columns("stop_reason_color").Visible = False
            report_grid.dgvReport_grid.Columns("start_date").HeaderText = tlFensavo.Tl(457) '"startdatum"
            report_grid.dgvReport_grid.Columns("stop_date").HeaderText = tlFensavo.Tl(458) '"slutdatum"
            report_grid.dgvReport_grid.Columns("stop_time").HeaderText = tlFensavo.Tl(463) '"tid"
            report_grid.dgvReport_grid.Columns("stop_reason").HeaderText = tlFensavo.Tl(423) '"orsak"
            report_grid.dgvReport_grid.Columns("stop_description").HeaderText = tlFensavo.Tl(19) '"beskrivning"
            ' Clearing CurrentCell means no cell is selected when the dialog opens.
            report_grid.dgvReport_grid.CurrentCell = Nothing
        End If

        report_grid.lblReport_grid.Text = tlFensavo.Tl(460) '"produktionsorsak analys"
        report_grid.btnOk.Text = tlFensavo.Tl(644) '"Ok"
        report_grid.btnCancel.Text = tlFensavo.Tl(484) '"Cancel"
        report_grid.btnOk.Visible = False
        ' ShowDialog is modal, so Dispose runs only after the user closes the dialog.
        report_grid.ShowDialog()
        report_grid.Dispose()
    End Sub
    ''' <summary>
    ''' Fetches KPI rows for DteDate and StrKPI_code. The four formula value columns are headed with
    ''' the translated value word plus w, x, y or z, and the matching value_heading columns are
    ''' hidden.
    ''' </summary>
    Private Sub show_kpi_grid()
        Dim report_grid As New frmReport_grid
        '
        ' show in grid
        '
        Dim report_grid_data As DataSet
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If
        report_grid_data = objws.fensavo_get_KPI_daughter_2_6_D(StrCompany_id, StrCompany_key, DteDate, StrKPI_code)
        If report_grid_data Is Nothing Then
        Else
            convertFromLocalToDBTime(report_grid_data)
            report_grid.dgvReport_grid.DataSource = report_grid_data.Tables(0)
            report_grid.dgvReport_grid.Columns("value_heading_w").Visible = False
            report_grid.dgvReport_grid.Columns("value_heading_x").Visible = False
            report_grid.dgvReport_grid.Columns("value_heading_y").Visible = False
            report_grid.dgvReport_grid.Columns("value_heading_z").Visible = False
            report_grid.dgvReport_grid.Columns("company_name").HeaderText = tlFensavo.Tl(274) '"företag"
            report_grid.dgvReport_grid.Columns("code").HeaderText = tlFensavo.Tl(761) '"kod"
            report_grid.dgvReport_grid.Columns("description").HeaderText = tlFensavo.Tl(19) '"beskrivning"
            report_grid.dgvReport_grid.Columns("trans_date").HeaderText = tlFensavo.Tl(909) '"datum"
            report_grid.dgvReport_grid.Columns("value").HeaderText = tlFensavo.Tl(921) '"värde"
            report_grid.dgvReport_grid.Columns("target").HeaderText = tlFensavo.Tl(729) '"mål"
            report_grid.dgvReport_grid.Columns("unit").HeaderText = tlFensavo.Tl(906) '"enhet"
            report_grid.dgvReport_grid.Columns("note").HeaderText = tlFensavo.Tl(115) '"anteckning"
            report_grid.dgvReport_grid.Columns("formula_value_1").HeaderText = tlFensavo.Tl(921) & " w" '"värde"
            report_grid.dgvReport_grid.Columns("formula_value_2").HeaderText = tlFensavo.Tl(921) & " x" '"värde"
            report_grid.dgvReport_grid.Columns("formula_value_3").HeaderText = tlFensavo.Tl(921) & " y" '"värde"
            report_grid.dgvReport_grid.Columns("formula_value_4").HeaderText = tlFensavo.Tl(921) & " z" '"värde"
            report_grid.dgvReport_grid.CurrentCell = Nothing
        End If
        report_grid.lblReport_grid.Text = tlFensavo.Tl(1378) '- Faktahistoriklista
        report_grid.btnOk.Visible = False
        report_grid.btnCancel.Text = tlFensavo.Tl(484) '"Cancel"
        report_grid.ShowDialog()
        report_grid.Dispose()
    End Sub
    ''' <summary>
    ''' First opens frmReport_grid in stopreasonlist mode, then reads arrStop_reason_report, so that
    ''' dialog is where the list gets filled. The same OR filter as in show_stop_reasons drives the
    ''' query. The chart is then reset with the form's heading and axis texts, and the chart module
    ''' draws the rows for the span from StrStart_date to StrStop_date.
    ''' </summary>
    Private Sub show_stopreason_analys()
        Dim i_stop_reason As Integer
        Dim c_stop_reason As Integer
        Dim strStop_reasons As String = "(stop_reason = '"

        '
        ' select subset of stop_reasons here
        '
        Dim reportSearchCriteria As New frmReport_grid
        reportSearchCriteria.StrChoice = "stopreasonlist"
        reportSearchCriteria.lblReport_grid.Text = tlFensavo.Tl(1378) '- Faktahistoriklista
        reportSearchCriteria.btnOk.Text = tlFensavo.Tl(644) '"Ok"
        reportSearchCriteria.btnCancel.Text = tlFensavo.Tl(484) '"Cancel"
        reportSearchCriteria.ShowDialog()
        reportSearchCriteria.Dispose()
        i_stop_reason = arrStop_reason_report.Count
        ' If no stop reason was picked, the chart is left as it was.
        If i_stop_reason > 0 Then
            For c_stop_reason = 0 To i_stop_reason - 1
                If c_stop_reason = 0 Then
                    strStop_reasons = strStop_reasons & Replace(Convert.ToString(arrStop_reason_report(c_stop_reason)), "'", "''") & "'"
                Else
                    strStop_reasons = strStop_reasons & " or stop_reason = '" & Replace(Convert.ToString(arrStop_reason_report(c_stop_reason)), "'", "''") & "'"
                End If
            Next
            strStop_reasons = strStop_reasons & ")"
            '
            ' Fetch results
            '
            Dim dteStart As Date
            Dim dteStop As String

            Dim report_grid_data As DataSet
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            report_grid_data = objws.fensavo_report_stopreason_analys_selection(StrCompany_id, StrCompany_key, StrUsername, strStop_reasons)
            If report_grid_data Is Nothing Then
            Else
                '
                ' convert from local to DB time
                '
                convertFromLocalToDBTime(report_grid_data)

                '
                ' Draw chart here
                '
                modChart.chart_default(chReports, StrHeading, StrXaxis_text, StrYaxis_text, 0, 0)
                ' CDate parses using the current culture, so the stored strings must match a
                ' format it accepts.
                dteStart = CDate(StrStart_date)
                dteStop = CDate(StrStop_date)
                modChart.update_statistics_stop_reason_analys_selection(StrUsername, chReports, IntType_of_date, report_grid_data, strStop_reasons, dteStart, dteStop)

                ' Refresh repaints the control so the new series show at once.
                chReports.Refresh()
            End If
        End If
    End Sub
    Private Sub frmReports_graph_HandleDestroyed(sender As Object, e As System.EventArgs) Handles Me.HandleDestroyed
    End Sub

    Private Sub frmReports_graph_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub




    ''' <summary>
    ''' Only decides which buttons are shown or enabled from the mode fields; no data is loaded
    ''' here. The chart is repainted only when strDirect_display is True.
    ''' </summary>
    Private Sub frmReports_graph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If BolMother Then
            btnReport_graph_grid.Enabled = True
        ElseIf BolStopreason_analys Then
            btnReport_graph_grid.Enabled = True
            btnReport_graph_list.Enabled = True
        Else
            ' In neither mode the grid button is hidden, and the list button keeps its designer
            ' state.
            btnReport_graph_grid.Visible = False
        End If

        If UCase(strCalling_app) = "ETOUCH" Then
            ' goto eTouch mode that have two buttons
            btnExit.Visible = True
            btnMaximize.Visible = True
        Else
            ' goto windows mode
            btnExit.Visible = False
            btnMaximize.Visible = False
        End If

        If strDirect_display = True Then
            chReports.RefreshChart()
            chReports.Refresh()
        End If
    End Sub

    Private Sub btnReport_graph_list_Click(sender As Object, e As System.EventArgs) Handles btnReport_graph_list.Click
        If BolStopreason_analys Then
            show_stopreason_analys()
        End If
    End Sub

    Private Sub chReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chReports.Load

    End Sub

    ''' <summary>
    ''' Toggles between maximized and normal size and relabels the button with the action it now
    ''' offers. If the translation lookup throws, a fixed fallback text is shown and the error is
    ''' logged.
    ''' </summary>
    Private Sub btnMaximize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaximize.Click
        Try
            If Me.WindowState = FormWindowState.Maximized Then
                'goto windows mode
                Me.WindowState = FormWindowState.Normal
                btnMaximize.Text = tlFensavo.Tl(1673)  '"maximera"
            Else
                Me.WindowState = FormWindowState.Maximized
                btnMaximize.Text = tlFensavo.Tl(1092)   '"återställ"
            End If
        Catch ex As Exception
            btnMaximize.Text = "Translation missing!"
            logg("Error occurred in btnMaximize_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Saves a screen capture of the chart area through my_print_chart_to_pdf. Errors while saving
    ''' or opening the file are logged, and in that case the waiting text stays on the label because
    ''' the line that clears it is skipped.
    ''' </summary>
    Private Sub btnReport_graph_paint_Click(sender As Object, e As System.EventArgs) Handles btnReport_graph_paint.Click
        Dim strDate As String
        Try
            Activate()
            lblMessage.Text = tlFensavo.Tl(551) '"vänta..."
            strDate = Now.ToString("yyyyMMddHHmmss")
            my_print_chart_to_pdf(chReports, "fensavo_bmp" & strDate)
            lblMessage.Text = ""
        Catch ex As Exception
            logg("Errors occurred in btnReport_graph_paint_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
