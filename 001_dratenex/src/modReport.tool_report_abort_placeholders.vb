' Builds DevExpress reports for setup time per tool and for tool service status, and holds helpers
' for setting an abort flag, shutting down the process behind a window and filling title
' placeholders. Each report function asks the web service objws for a DataSet and checks it with
' ds_is_valid. It then binds the data to a report class and fills its labels with tlFensavo.Tl
' captions and the filter ranges. Finally it either exports a PDF or opens a ribbon preview. The
' output mode and file location come from module-level state (bolToPdf, strFile_path,
' strFile_name, strReport_title, strStart_date, strStop_date), which must be set before a call.
' Both report functions return "ok" on success or a translated message on failure, and they log
' exceptions through logg instead of throwing them.
Option Explicit On

Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Bugsnag

Partial Module modReport

    ''' <summary>
    ''' The from/to codes filter the web-service query, while the *_description arguments only feed
    ''' the header labels. When choice is anything but 0, nothing is fetched or shown.
    ''' </summary>
    Public Function setup_time_per_tool_2(ByVal choice As Integer, ByVal department_from As String, ByVal department_from_description As String, ByVal department_to As String,
                                         ByVal department_to_description As String, ByVal category_from As String, ByVal category_from_description As String,
                                         ByVal category_to As String, ByVal category_to_description As String, ByVal zone_from As String, ByVal zone_from_description As String,
                                          ByVal zone_to As String, ByVal zone_to_description As String, ByVal machine_from As String, ByVal machine_from_description As String,
                                         ByVal machine_to As String, ByVal machine_to_description As String, ByVal shift_from As String, ByVal shift_from_description As String,
                                         ByVal shift_to As String, ByVal shift_to_description As String, ByVal stop_reason_from As String, ByVal stop_reason_from_description As String,
                                         ByVal stop_reason_to As String, ByVal stop_reason_to_description As String, ByVal tool_id_from As String, ByVal tool_id_to As String,
                                         ByVal setup_type_from As String, ByVal setup_type_from_description As String, ByVal setup_type_to As String, ByVal setup_type_to_description As String,
                                         ByVal start_date As DateTime, ByVal stop_date As DateTime, ByVal variants As String) As String
        ' This default is returned only when choice is not 0, because every path inside the choice
        ' = 0 branch overwrites it.
        Dim error_message As String = "failed"
        Try
            If choice = 0 Then
                ' Both dates are sent as 24-hour "yyyy-MM-dd HH:mm:ss" strings, so the service
                ' receives text rather than DateTime values.
                Dim ds As DataSet = objws.fensavo_report_setup_utilization_degree_15_2_15(StrCompany_id, StrCompany_key, usFensavo.Username, shift_from, shift_to, department_from,
                                                                                                  department_to, zone_from, zone_to, category_from, category_to, machine_from,
                                                                                                  machine_to, start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_reason_from,
                                                                                                  stop_reason_to, tool_id_from, tool_id_to, setup_type_from, setup_type_to, "")
                If ds_is_valid(ds) Then
                    ' dsTmp refers to the same DataSet object as ds, so the conversion below
                    ' changes the fetched rows in place.
                    Dim dsTmp As DataSet = ds
                    ' The conversion runs before DataSource is assigned, so the report binds to
                    ' the converted rows.
                    convertFromLocalToDBTime(dsTmp)
                    '********************************************Hämta presentationsaggregering************************************************************************
                    Dim reportObject As New fensavo_report_setup_time_per_tool_2

                    reportObject.DataSource = dsTmp
                    reportObject.lblCompany.Text = StrCompany_name

                    ' With no custom title, the translated report name becomes the main title.
                    ' With a custom title, that title leads and the report name moves to the extra
                    ' line.
                    If strReport_title = "" Then
                        reportObject.lblTitle.Text = tlFensavo.Tl(1507)
                        reportObject.lblTitle_extra.Text = ""
                    Else
                        reportObject.lblTitle.Text = strReport_title
                        reportObject.lblTitle_extra.Text = tlFensavo.Tl(1507)
                    End If
                    reportObject.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")

                    ' The date line uses the module strings strStart_date and strStop_date, not
                    ' the start_date and stop_date parameters that filter the query.
                    reportObject.lblDate.Text = tlFensavo.Tl(41) & ": " & strStart_date & " - " & strStop_date
                    reportObject.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description
                    reportObject.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_from_description & " - " & zone_to_description
                    reportObject.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_from_description & " - " & category_to_description
                    reportObject.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description
                    reportObject.lblShift.Text = tlFensavo.Tl(245) & " >= " & shift_from & " " & tlFensavo.Tl(969) & " " & tlFensavo.Tl(245) & " <= " & shift_to
                    reportObject.lblTool.Text = tlFensavo.Tl(496) & ": " & tool_id_from & " - " & tool_id_to
                    reportObject.lblType.Text = tlFensavo.Tl(1442) & ": " & setup_type_from_description & " - " & setup_type_to_description

                    ' These assignments set the column header captions; the captions are resolved
                    ' through tlFensavo.Tl at run time, so they follow the current language.
                    reportObject.xrlblTool.Text = tlFensavo.Tl(704)
                    reportObject.xrlblMachine.Text = tlFensavo.Tl(1)
                    reportObject.xrlblSetuptype.Text = tlFensavo.Tl(4466)
                    reportObject.xrlblStart_time.Text = tlFensavo.Tl(462)
                    reportObject.xrlblFirst_piece.Text = tlFensavo.Tl(4461)
                    reportObject.xrlblEnd_time.Text = tlFensavo.Tl(463)
                    reportObject.xrlblNet_up.Text = tlFensavo.Tl(4462)
                    reportObject.xrlblGross.Text = tlFensavo.Tl(4463)
                    reportObject.xrlblSetup_up.Text = tlFensavo.Tl(4463)
                    reportObject.xrlblSetup_down.Text = tlFensavo.Tl(4465)
                    reportObject.xrlblSetup_total.Text = tlFensavo.Tl(1084)
                    reportObject.xrlblSetup_planned.Text = tlFensavo.Tl(1508)
                    reportObject.xrlblSetup_time_consumed.Text = tlFensavo.Tl(1645)
                    reportObject.xrlblSetup_note_header.Text = tlFensavo.Tl(638)

                    reportObject.lblTot_for.Text = tlFensavo.Tl(1528) & ":"
                    reportObject.lblSetup_ammount.Text = tlFensavo.Tl(1083)
                    reportObject.lblSetup_part.Text = tlFensavo.Tl(1529)
                    reportObject.lblSumma.Text = tlFensavo.Tl(459)
                    reportObject.lblMedel.Text = tlFensavo.Tl(1320)
                    reportObject.lblMedian.Text = tlFensavo.Tl(1530)

                    reportObject.lblTot_for.Text = tlFensavo.Tl(1528) & ":"
                    reportObject.lblSetup_ammount.Text = tlFensavo.Tl(1083)
                    reportObject.lblSetup_part.Text = tlFensavo.Tl(1529)
                    reportObject.lblSumma.Text = tlFensavo.Tl(459)
                    reportObject.lblMedel.Text = tlFensavo.Tl(1320)
                    reportObject.lblMedian.Text = tlFensavo.Tl(1530)

                    reportObject.lblTot_report.Text = tlFensavo.Tl(1528) & ":"
                    reportObject.lblReport_ammount.Text = tlFensavo.Tl(1083)
                    reportObject.lblReport_sum.Text = tlFensavo.Tl(459)
                    reportObject.lblReport_avg.Text = tlFensavo.Tl(1320)
                    reportObject.lblReport_median.Text = tlFensavo.Tl(1530)

                    ' variants selects which sections print. "1" prints detail rows only, "2"
                    ' prints group and report totals only, and "3" prints both. Any other value,
                    ' including an empty one, behaves like "1".
                    Select Case variants
                        Case "1"
                            reportObject.ghDetail_description.Visible = True
                            reportObject.Detail.Visible = True
                            reportObject.gfSum.Visible = False
                            reportObject.ReportFooter.Visible = False
                        Case "2"
                            reportObject.ghDetail_description.Visible = False
                            reportObject.Detail.Visible = False
                            reportObject.gfSum.Visible = True
                            reportObject.ReportFooter.Visible = True
                        Case "3"
                            reportObject.ghDetail_description.Visible = True
                            reportObject.Detail.Visible = True
                            reportObject.gfSum.Visible = True
                            reportObject.ReportFooter.Visible = True
                        Case Else
                            reportObject.ghDetail_description.Visible = True
                            reportObject.Detail.Visible = True
                            reportObject.gfSum.Visible = False
                            reportObject.ReportFooter.Visible = False

                    End Select

                    ' Path joining: with strFile_path "C:\out" and strFile_name "tools", a
                    ' separator is inserted and ".pdf" is appended, giving "C:\out\tools.pdf".
                    ' These are module variables, so the changes persist. A second call finds the
                    ' separator and suffix already in place and adds nothing more.
                    If bolToPdf Then
                        If strFile_path.EndsWith(Path.DirectorySeparatorChar) = False And strFile_name.StartsWith(Path.DirectorySeparatorChar) = False Then
                            strFile_path &= Path.DirectorySeparatorChar
                        End If
                        If strFile_name.EndsWith(".pdf") = False Then
                            strFile_name &= ".pdf"
                        End If
                        ' CreateDocument builds the pages before the export writes them. The
                        ' report is disposed immediately afterwards because nothing else uses it
                        ' in this branch.
                        reportObject.CreateDocument()
                        reportObject.ExportToPdf(strFile_path & strFile_name)
                        reportObject.Dispose()
                    Else
                        ' In preview mode the report object is handed to ReportPrintTool and stays
                        ' alive for the preview window.
                        Dim reportPrintTool As New ReportPrintTool(reportObject)

                        reportPrintTool.ShowRibbonPreview()
                    End If


                    error_message = "ok"
                Else

                    ' Only interactive runs show a message box. PDF runs report the empty result
                    ' solely through the returned text.
                    If bolToPdf = False Then
                        MsgBox(tlFensavo.Tl(475), , tlFensavo.Tl(68) & " " & tlFensavo.Tl(841))
                    End If
                    error_message = tlFensavo.Tl(1662)
                End If
            End If

        Catch ex As Exception
            ' The exception is logged and converted into a translated message; it is not rethrown,
            ' so callers must inspect the returned string.
            logg("Error setup_time_per_tool, " & ex.Message)
            error_message = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        End Try
        Return error_message
    End Function

    ''' <summary>
    ''' lstServices selects which of the five service columns the report shows. intReport_layout
    ''' picks a stored layout, and -1 keeps the report's own design.
    ''' </summary>
    Public Function tool_report_2(ByVal tool_id_from As String, ByVal tool_description_from As String, ByVal tool_id_to As String,
                            ByVal tool_description_to As String, ByVal tool_type_from As String, ByVal tool_type_from_description As String,
                            ByVal tool_type_to As String, ByVal tool_type_to_description As String, ByVal include_service_interval As Boolean,
                            ByVal service_date_from As DateTime, ByVal service_date_to As DateTime, ByVal marginal_to_interval As Integer, ByVal service_number As String, ByRef lstServices As List(Of Integer), ByVal intReport_layout As Integer) As String
        Dim error_message As String = "failed"
        ' intServices is never changed in this function. It stays 0, so every "Or intServices = n"
        ' term below is false, and the service flags depend on lstServices alone.
        Dim intServices As Integer = 0
        Try
            Dim ds As DataSet = objws.fensavo_report_tool_list_16_1_113(StrCompany_id, StrCompany_key, tool_id_from, tool_id_to, tool_type_from, tool_type_to, marginal_to_interval, include_service_interval, service_date_from.ToString("yyyy-MM-dd HH:mm:ss"), service_date_to.ToString("yyyy-MM-dd HH:mm:ss"), service_number)
            If ds_is_valid(ds) Then
                Dim dsTmp As DataSet = ds
                convertFromLocalToDBTime(dsTmp)
                '********************************************Hämta presentationsaggregering************************************************************************
                Dim reportObject As New fensavo_report_tool_list_2
                ' Extra Boolean columns are added to the data. Because each one has a
                ' DefaultValue, every existing row gets the same value, so report expressions can
                ' read the flags from any row.
                Dim colDataservice1 As New DataColumn("service_visible", GetType(Boolean))
                Dim colDataservice2 As New DataColumn("service_visible2", GetType(Boolean))
                Dim colDataservice3 As New DataColumn("service_visible3", GetType(Boolean))
                Dim colDataservice4 As New DataColumn("service_visible4", GetType(Boolean))
                Dim colDataservice5 As New DataColumn("service_visible5", GetType(Boolean))

                Dim colDatainclude_service_interval As New DataColumn("colInclude_service_without_interval", GetType(Boolean))

                ' Example: with lstServices = {1, 3}, service_visible and service_visible3 are
                ' True, and service_visible2, service_visible4 and service_visible5 are False.
                colDataservice1.DefaultValue = lstServices.Contains(1) Or intServices = 1
                colDataservice2.DefaultValue = lstServices.Contains(2) Or intServices = 2
                colDataservice3.DefaultValue = lstServices.Contains(3) Or intServices = 3
                colDataservice4.DefaultValue = lstServices.Contains(4) Or intServices = 4
                colDataservice5.DefaultValue = lstServices.Contains(5) Or intServices = 5

                colDatainclude_service_interval.DefaultValue = include_service_interval

                ' Only the first table receives the new columns. A second call with the same
                ' DataSet would fail here, because column names must be unique within a table.
                dsTmp.Tables(0).Columns.Add(colDataservice1)
                dsTmp.Tables(0).Columns.Add(colDataservice2)
                dsTmp.Tables(0).Columns.Add(colDataservice3)
                dsTmp.Tables(0).Columns.Add(colDataservice4)
                dsTmp.Tables(0).Columns.Add(colDataservice5)

                dsTmp.Tables(0).Columns.Add(colDatainclude_service_interval)

                reportObject.DataSource = dsTmp


                ' The stored layout is looked up by the name "tool_2" and the layout id. Only the
                ' first returned row is used.
                If intReport_layout <> -1 Then
                    Dim dsLayout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, "tool_2", intReport_layout)

                    If ds_is_valid(dsLayout) Then
                        ' IIf evaluates both branches. A DBNull column becomes Nothing, which
                        ' skips the layout load and keeps the built-in design.
                        Dim blobData As Byte() =
                    IIf(IsDBNull(dsLayout.Tables(0).Rows(0)("report_layout")),
                        Nothing,
                        dsLayout.Tables(0).Rows(0)("report_layout"))
                        If blobData IsNot Nothing Then
                            Dim stream = New MemoryStream(blobData)
                            ' The stream is rewound to the start so LoadLayout reads the whole
                            ' blob. This happens before the property and label assignments below,
                            ' so those values are applied after the stored layout.
                            stream.Position = 0
                            reportObject.LoadLayout(stream)
                        End If
                    End If

                End If

                ' The same flags computed for the data columns are mirrored into the report's own
                ' properties.
                reportObject.bolService1 = lstServices.Contains(1) Or intServices = 1
                reportObject.bolService2 = lstServices.Contains(2) Or intServices = 2
                reportObject.bolService3 = lstServices.Contains(3) Or intServices = 3
                reportObject.bolService4 = lstServices.Contains(4) Or intServices = 4
                reportObject.bolService5 = lstServices.Contains(5) Or intServices = 5

                reportObject.lblService1.Text = tlFensavo.Tl(3528)
                reportObject.lblService2.Text = tlFensavo.Tl(3529)
                reportObject.lblService3.Text = tlFensavo.Tl(3530)
                reportObject.lblService4.Text = tlFensavo.Tl(3531)
                reportObject.lblService5.Text = tlFensavo.Tl(3532)

                reportObject.lblCompany.Text = StrCompany_name

                If strReport_title = "" Then
                    reportObject.lblTitle.Text = tlFensavo.Tl(704)
                    reportObject.lblTitle_extra.Text = ""
                Else
                    reportObject.lblTitle.Text = strReport_title
                    reportObject.lblTitle_extra.Text = tlFensavo.Tl(704)
                End If
                reportObject.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")

                reportObject.lbDate.Text = tlFensavo.Tl(1582) & ": " & strStart_date & " - " & strStop_date

                reportObject.lblTool.Text = tlFensavo.Tl(704) & ": " & tool_description_from & " - " & tool_description_to
                reportObject.lblTool_type.Text = tlFensavo.Tl(775) & ": " & tool_type_from_description & " - " & tool_type_to_description
                ' Example: marginal_to_interval 15 produces the header text followed by ": 15 %".
                ' The check just below blanks the whole line when the value is 0.
                reportObject.lblTool_marginal_to_interval_head.Text = tlFensavo.Tl(1589) & ": " & marginal_to_interval & " %"
                ' The caption index is 3528 + intServices - 1. With intServices at 0, this works
                ' out to 3527, the same caption used for lblService.
                reportObject.lblServices.Text = tlFensavo.Tl(3527) & ": " & tlFensavo.Tl(3528 + intServices - 1)
                If marginal_to_interval = 0 Then
                    reportObject.lblTool_marginal_to_interval_head.Text = ""
                End If
                reportObject.cellTool.Text = tlFensavo.Tl(704)
                reportObject.cellTool_description.Text = tlFensavo.Tl(19)
                reportObject.cellTool_type.Text = tlFensavo.Tl(775)
                reportObject.lblIB_counter.Text = tlFensavo.Tl(1585)
                reportObject.lblCounter.Text = tlFensavo.Tl(4336)
                reportObject.lblTotal_counter.Text = tlFensavo.Tl(1593)
                reportObject.lblService.Text = tlFensavo.Tl(3527)
                reportObject.lblService_date.Text = tlFensavo.Tl(1582)
                reportObject.lblService_interval.Text = tlFensavo.Tl(1581)
                reportObject.lblService_counter.Text = tlFensavo.Tl(1580)
                reportObject.lblRemaining_to_service.Text = tlFensavo.Tl(1592)
                reportObject.lblAcheived_interval.Text = tlFensavo.Tl(1589)

                ' The file name is built with the same rules as in setup_time_per_tool_2 and
                ' changes the same shared strFile_path and strFile_name.
                If bolToPdf Then
                    If strFile_path.EndsWith(Path.DirectorySeparatorChar) = False And strFile_name.StartsWith(Path.DirectorySeparatorChar) = False Then
                        strFile_path &= Path.DirectorySeparatorChar
                    End If
                    If strFile_name.EndsWith(".pdf") = False Then
                        strFile_name &= ".pdf"
                    End If
                    reportObject.CreateDocument()
                    reportObject.ExportToPdf(strFile_path & strFile_name)
                    reportObject.Dispose()
                Else
                    Dim reportPrintTool As New ReportPrintTool(reportObject)

                    reportPrintTool.ShowRibbonPreview()
                End If
                error_message = "ok"
            Else


                ' The empty-result handling matches setup_time_per_tool_2: a message box appears
                ' only when not exporting, and the translated text is returned either way.
                If bolToPdf = False Then
                    MsgBox(tlFensavo.Tl(475), , tlFensavo.Tl(68) & " " & tlFensavo.Tl(841))
                End If
                error_message = tlFensavo.Tl(1662)
            End If


        Catch ex As Exception
            logg("Error tool_report, " & ex.Message)
            error_message = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        End Try
        Return error_message
    End Function

    ''' <summary>
    ''' Copies bolStatus into the module-wide bolAbort_creation_of_report_data. Any code reading
    ''' that flag sees the new value at its next check.
    ''' </summary>
    Public Sub abort_creating_data(bolStatus As Boolean)
        bolAbort_creation_of_report_data = bolStatus
    End Sub

    ''' <summary>
    ''' Takes a window handle, or falls back to finding a window by its caption, and shuts down the
    ''' owning process. It first asks the window to close, then kills the process if it is still
    ''' running. All failures are caught and reported, so the caller never receives an exception.
    ''' </summary>
    Public Sub EnsureProcessKilled(ByVal MainWindowHandle As IntPtr, ByVal Caption As String)
        Dim processId As Integer

        Try

            ' Clears the thread's last-error value before the window calls below.
            SetLastError(0)
            ' The caption lookup runs only when no handle was supplied. If neither the handle nor
            ' the lookup yields a window, the method returns quietly.
            If Equals(MainWindowHandle, IntPtr.Zero) Then MainWindowHandle = FindWindow(Nothing, Caption)

            If Equals(MainWindowHandle, IntPtr.Zero) Then Exit Sub

            ' GetWindowThreadProcessId writes the id of the process that owns the window into
            ' processId, which is passed by reference.
            GetWindowThreadProcessId(MainWindowHandle, processId)

            If processId = 0 Then

                ' If no owning process id is found, EndTask is tried on the window itself. If that
                ' fails, the thrown exception goes to the handler below and is reported there.
                If EndTask(MainWindowHandle) Then Exit Sub Else Throw New ApplicationException("Failed to close.")

            End If

            Dim targetProcess As Process = Process.GetProcessById(processId)

            ' CloseMainWindow only asks the process to close its main window and does not wait for
            ' it to exit.
            targetProcess.CloseMainWindow()

            ' Refresh discards cached process information, so HasExited reports the process's
            ' current state.
            targetProcess.Refresh()

            ' There is no wait between the close request and this check. A process that is still
            ' shutting down at this moment is killed.
            If targetProcess.HasExited Then Exit Sub Else targetProcess.Kill()

        Catch ex As Exception

            ' Errors are recorded three ways (the local log, a breadcrumb, and a Bugsnag
            ' notification) and then swallowed.
            logg("Errors occurred in EnsureProcessKilled, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmClient - EnsureProcessKilled", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Replaces each &lt;%...%&gt; token in title (passed ByRef) with the matching argument.
    ''' Omitted arguments default to "", which removes their tokens, and &lt;%now%&gt; becomes the
    ''' current time. Example: "Tools &lt;%tool_from%&gt;-&lt;%tool_to%&gt;" with from_tool "A1" and
    ''' to_tool "B9" becomes "Tools A1-B9". String.Replace is case-sensitive, so tokens written in
    ''' different case stay unchanged. The replacements run in sequence, so a value containing a
    ''' token handled later in the list is expanded too.
    ''' </summary>
    Private Sub replace_title_placeholders_with_data(ByRef title As String, Optional ByVal from_dep As String = "", Optional ByVal to_dep As String = "",
                                                     Optional ByVal from_zone As String = "", Optional ByVal to_zone As String = "", Optional ByVal from_cat As String = "",
                                                     Optional ByVal to_cat As String = "", Optional ByVal from_machine As String = "", Optional ByVal to_machine As String = "",
                                                     Optional ByVal from_shift As String = "", Optional ByVal to_shift As String = "", Optional ByVal from_date As String = "",
                                                     Optional ByVal to_date As String = "", Optional ByVal from_tool As String = "", Optional ByVal to_tool As String = "")
        title = title.Replace("<%department_from%>", from_dep)
        title = title.Replace("<%department_to%>", to_dep)
        title = title.Replace("<%zone_from%>", from_zone)
        title = title.Replace("<%zone_to%>", to_zone)
        title = title.Replace("<%category_from%>", from_cat)
        title = title.Replace("<%category_to%>", to_cat)
        title = title.Replace("<%machine_from%>", from_machine)
        title = title.Replace("<%machine_to%>", to_machine)
        title = title.Replace("<%shift_from%>", from_shift)
        title = title.Replace("<%shift_to%>", to_shift)
        title = title.Replace("<%date_from%>", from_date)
        title = title.Replace("<%date_to%>", to_date)
        title = title.Replace("<%tool_from%>", from_tool)
        title = title.Replace("<%tool_to%>", to_tool)
        title = title.Replace("<%now%>", Now.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub

End Module
