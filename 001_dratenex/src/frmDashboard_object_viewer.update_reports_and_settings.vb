' Keeps one dashboard object's content current and drives its settings dialog. A spreadsheet is
' copied from strAddress to a working file at strPath & strFile, hashed and loaded, and a report
' is regenerated and shown as a PDF with the scroll position kept. A ticker string is built from
' the first table of dsDatasource. The update timer starts bgwLoad_data only when it is idle, and
' first_time_error and settings_window_active carry state between calls. Before saving, the layout
' of the active control kind is written into strXmlLayout1 and strXmlLayout2.
Imports System.ComponentModel
Imports System.IO
Imports System.Security.Cryptography
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPivotGrid
Imports Newtonsoft.Json
Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject, IDashboardObjectTextScaling, IDashboardStatusViewClient

#Region "excel"
    ''' <summary>
    ''' Copies the source over the working file, hashes the copy and loads it by extension, then
    ''' reads the visible cell range from strXmlLayout1. If the copy fails, only a log entry is
    ''' written, and loading goes on with whatever file is already at the working path.
    ''' </summary>
    Private Sub UpdateExcel()
        Dim fsSource As FileStream
        Try
            ' A set first_time_error means the last attempt failed, so the retry is logged.
            If first_time_error Then
                logg("frmDashboard_object_viewer - UpdateExcel Trying to load excel document. ")
            End If
            Try
                Text = strName
                Try
                    ' File.Copy below does not overwrite, so an existing working file must be
                    ' removed first or the copy throws.
                    File.Delete(strPath & strFile)
                Catch ex As Exception
                    logg("frmDashboard_object_viewer - UpdateExcel failed to delete file, message: " & ex.Message)
                End Try
                Try
                    File.Copy(strAddress, strPath & strFile)
                Catch ex As Exception
                    logg("frmDashboard_object_viewer - UpdateExcel failed to copy file, message: " & ex.Message)
                End Try

                ' FileShare.ReadWrite lets the working copy be opened even while another process
                ' holds it open for writing.
                fsSource = New FileStream(strPath & strFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)

                ' check for hash
                Dim bytesSource() As Byte = RIPEMD160.Create().ComputeHash(fsSource)
                ' Hashing read the stream to its end, so it is rewound or LoadDocument would find
                ' no data.
                fsSource.Position = 0

                ' The extension is the lowercased text after the last dot, e.g.
                ' "D:\dash\Plan.v2.XLSM" gives "xlsm". A path with no dot yields the whole path
                ' and falls to OpenXml.
                Select Case LCase((strPath & strFile).Split(".")((strPath & strFile).Split(".").Length - 1))
                    Case "xlsx"
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.Xlsx)
                    Case "xls"
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.Xls)
                    Case "xlsm"
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.Xlsm)
                    Case "csv"
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.Csv)
                    Case "xlt"
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.Xlt)
                    Case "xltm"
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.Xltm)
                    Case "xltx"
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.Xltx)
                    Case Else
                        sshExcel.LoadDocument(fsSource, DevExpress.Spreadsheet.DocumentFormat.OpenXml)
                End Select
                fsSource.Close()

                ' The hash is stored only after a load that did not throw.
                last_hash = bytesSource
                Text = strName

                ' For spreadsheets, strXmlLayout1 holds "column_from, column_to, row_from, row_to"
                ' joined by path_separator. Only exactly four parts are applied, and any other
                ' count leaves the previous range. A part that is not a number resets all four to
                ' -1.
                Dim splitted() As String = Split(strXmlLayout1, path_separator)
                If splitted.Length = 4 Then
                    Try
                        column_from = Convert.ToInt32(splitted(0))
                        column_to = Convert.ToInt32(splitted(1))
                        row_from = Convert.ToInt32(splitted(2))
                        row_to = Convert.ToInt32(splitted(3))
                    Catch ex As Exception
                        column_from = -1
                        column_to = -1
                        row_from = -1
                        row_to = -1
                    End Try
                End If
                ' The range is set before calculate_new_excel_size runs, so the sizing sees the
                ' current range.
                address_loaded = True
                calculate_new_excel_size()
                sshExcel.Refresh()

                If first_time_error Then
                    logg("frmDashboard_object_viewer - UpdateExcel Recovered from previous error")
                    first_time_error = False
                End If
            Catch ex As Exception
                ' The failure is logged and the sheet emptied only while first_time_error is not set.
                ' Setting it keeps the same failure on every tick out of the log.
                If Not first_time_error Then
                    logg("Exception in frmDashboard_object_viewer - UpdateExcel (excel), error opening file" & vbNewLine &
                         "Exception: " & ex.Message & vbNewLine &
                         "Address: " & strAddress)
                    sshExcel.CreateNewDocument()
                    first_time_error = True
                End If
                ' Whether or not the failure was logged, the object is marked not loaded, its
                ' title shows the error text and the range is cleared.
                address_loaded = False
                Text = strName & ":   " & tlFensavo.Tl(929)
                column_from = -1
                column_to = -1
                row_from = -1
                row_to = -1
            Finally
                Try
                    ' fsSource is still Nothing if the failure came before it was opened, and the
                    ' empty Catch absorbs the resulting exception.
                    fsSource.Close()
                Catch ex As Exception
                End Try
            End Try
        Catch ex As Exception
            ' Catches anything thrown by the inner Finally or the logging itself.
            logg("exception in frmDashboard_object_viewer - UpdateExcel")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Builds loaded_message from the "message" column of the first table. It always starts with
    ''' number_of_visible_letters + 1 spaces, so the visible window begins blank.
    ''' </summary>
    Private Sub UpdateMovingText()
        ' update text
        Try
            If Not IsNothing(dsDatasource) Then
                If dsDatasource.Tables.Count > 0 Then
                    If dsDatasource.Tables(0).Columns.Contains("message") Then
                        loaded_message = Space(number_of_visible_letters + 1)
                        For Each drDr As DataRow In dsDatasource.Tables(0).Rows
                            ' The padding trims to empty, so no separator precedes the first
                            ' message. With 4 visible letters and rows "A" and "B" the result is
                            ' five spaces, then "A | B".
                            If Not Trim(loaded_message) = "" Then
                                loaded_message += " | "
                            End If
                            loaded_message += drDr.Item("message")
                        Next
                        ' With no rows, or only empty messages, "---" follows the padding so the
                        ' ticker is never blank.
                        If loaded_message.Trim = "" Then
                            loaded_message &= "---"
                        End If
                    Else
                        ' A missing column, a missing table and a missing dataset all show the
                        ' same translated text after the padding.
                        loaded_message = Space(number_of_visible_letters + 1) & tlFensavo.Tl(3918)
                    End If
                Else
                    loaded_message = Space(number_of_visible_letters + 1) & tlFensavo.Tl(3918)
                End If
            Else
                loaded_message = Space(number_of_visible_letters + 1) & tlFensavo.Tl(3918)
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - UpdateMovingText, message: " & ex.Message)
        End Try

    End Sub

#Region "quick reports"

    ''' <summary>
    ''' Refreshes the reporting window, regenerates the report, then reloads the PDF read from
    ''' strAddress &amp; ".pdf" into the viewer. If the time-window update throws, strReport_xml is
    ''' reset to strReport_xml_original so the report is built from the unmodified definition.
    ''' </summary>
    Private Sub UpdateQuickReports()
        Dim fs As FileStream
        Try
            Dim rep As clsReports

            Try
                update_time_interval(drQuick_report_row)
            Catch ex As Exception
                strReport_xml = strReport_xml_original
            End Try


            ' When the cast gives Nothing, no new PDF is produced, and the open below reads
            ' whatever file is already there or fails into the Catch.
            rep = TryCast(generate_report_from_xml(strReport_name, strReport_xml, True, strPath, strFile, False, "", False), clsReports)
            If Not rep Is Nothing Then
                rep.CreateReport()
                rep.toPdf()
            End If

            Text = strName

            fs = New FileStream(strAddress & ".pdf", FileMode.Open, FileAccess.Read)

            ' The scroll offsets are saved before closing because CloseDocument discards them.
            ' They are put back after the reload so the view does not jump to the top on each
            ' refresh.
            If pdfViewer.IsDocumentOpened Then
                dblPdf_vScroll = pdfViewer.VerticalScrollPosition
                dblPdf_hScroll = pdfViewer.HorizontalScrollPosition
                tabpPdf.SuspendLayout()
                pdfViewer.CloseDocument()
            End If

            ' Load a file in a stream (in this case a FileStream)
            pdfViewer.LoadDocument(fs)

            tabpPdf.ResumeLayout()

            fs.Close()
            fs.Dispose()

            ' On the first load, nothing was saved, so the fields' current values are applied.
            pdfViewer.VerticalScrollPosition = dblPdf_vScroll
            pdfViewer.HorizontalScrollPosition = dblPdf_hScroll

            ' Generated side files are removed only after a successful load. Any failure above
            ' skips this step.
            remove_old_reports()
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - load_data (quick_report) , message: " & ex.Message)
            ' On failure the viewer is emptied and the title shows the error text, so stale
            ' content is not kept on screen.
            If pdfViewer.IsDocumentOpened Then
                pdfViewer.CloseDocument()
            End If
            Text = strName & ":   " & tlFensavo.Tl(929)
            If Not fs Is Nothing Then
                fs.Close()
                fs.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Deletes each of six possible output files next to strAddress. Each deletion first checks
    ''' that the file exists, so a missing file causes no exception and the order does not matter.
    ''' </summary>
    Private Sub remove_old_reports()
        If My.Computer.FileSystem.FileExists(strAddress & get_file_ending(strReport_name)) Then
            My.Computer.FileSystem.DeleteFile(strAddress & get_file_ending(strReport_name))
        End If
        If My.Computer.FileSystem.FileExists(strAddress & ".xls") Then
            My.Computer.FileSystem.DeleteFile(strAddress & ".xls")
        End If
        If My.Computer.FileSystem.FileExists(strAddress & "_selection.pdf") Then
            My.Computer.FileSystem.DeleteFile(strAddress & "_selection.pdf")
        End If
        Dim ending As String = "_2.pdf"

        If My.Computer.FileSystem.FileExists(strAddress & ending) Then
            My.Computer.FileSystem.DeleteFile(strAddress & ending)
        End If
        ending = "_2.xls"

        If My.Computer.FileSystem.FileExists(strAddress & ending) Then
            My.Computer.FileSystem.DeleteFile(strAddress & ending)
        End If
        ending = "_3.pdf"

        If My.Computer.FileSystem.FileExists(strAddress & ending) Then
            My.Computer.FileSystem.DeleteFile(strAddress & ending)
        End If
    End Sub

#End Region

#Region "settings functions"

#Region "open settings"
    ''' <summary>
    ''' Handles clicks on the PDF viewer, gauge and pivot chart. lngTimestamp is compared as
    ''' milliseconds since 1970-01-01: with lngTimestamp 1,000,000 and now 1,000,300, the gap of 300
    ''' is under 500 and settings open. Otherwise only a plain click is reported, and only when no
    ''' ucObject exists.
    ''' </summary>
    Public Sub open_timed_settings() Handles pdfViewer.Click, ucGauge.dashboard_gauge_clicked, ccPivotChart.Click
        If (CLng(DateTime.Now.Subtract(New DateTime(1970, 1, 1)).TotalMilliseconds) - lngTimestamp) < 500 Then
            open_settings()
        Else
            If IsNothing(ucObject) Then
                ObjectClickInvoked(strType)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Always reports the click first. The dialog opens only in edit mode, and only one dialog
    ''' exists at a time, since a second call just focuses the open one.
    ''' </summary>
    Public Sub open_settings()
        Try
            ObjectClickInvoked(strType)
            If bolEdit_mode Then
                If Not settings_window_active Then
                    frmSettings2 = New frmDashboard_object_settings2

                    ' These defaults reach the dialog unchanged unless the object is a split_text
                    ' control, which overwrites them below.
                    Dim bolGradient As Boolean = True
                    Dim bolTo_light As Boolean = True
                    Dim bolOnly_stop_color As Boolean = False
                    Dim bolMachine_description As Boolean = False

                    Dim gradient_direction As String = "down"
                    Dim bolStop_group As Boolean
                    Dim bolHorizontal_split As Boolean = False

                    Dim bolBold As Boolean = True
                    Dim bolItalic As Boolean = False
                    Dim bolStrikethrough As Boolean = False
                    Dim bolUnderlined As Boolean = True
                    Dim bolAutosize As Boolean = True
                    Dim bolWorking_hours_only As Boolean = False

                    Dim bolWarnIfNoStopReason As Boolean = False
                    Dim intWarnIfNoStopReasonTimeBeforeWarning As Integer = 90
                    Dim strWarnIfNoStopReasonColor As String = "LightYellow"

                    Dim ShowMachinePriority As Boolean = False
                    Dim strMachinePriorityLocation As String = "TopLeft"
                    Dim MachinePriorityWidth As Integer = 50
                    Dim MachinePriorityHeight As Integer = 50
                    Dim bolMachinePriorityLeftBox As Boolean = True
                    Dim bolMachinePriorityRightBox As Boolean = False

                    ' this is for split_text
                    If strType = "split_text" Then
                        Dim uc As ucDashboard_Split_text = TryCast(ucObject, ucDashboard_Split_text)
                        If Not uc Is Nothing Then
                            splitter_position = uc.scSplitter.SplitterDistance
                            bolGradient = uc.gradient
                            bolTo_light = uc.to_light
                            gradient_direction = uc.gradient_direction
                            bolOnly_stop_color = uc.bolShow_only_stop_color
                            bolMachine_description = uc.bolMachine_description
                            bolStop_group = uc.bolStop_group
                            bolHorizontal_split = uc.bolHorizontal_split

                            bolWarnIfNoStopReason = uc.warnIfNoStopReason
                            intWarnIfNoStopReasonTimeBeforeWarning = uc.intWarnIfNoStopReasonTimeBeforeWarning
                            strWarnIfNoStopReasonColor = uc.strWarnIfNoStopReasonColor

                            ShowMachinePriority = uc.ShowMachinePriority
                            strMachinePriorityLocation = uc.strMachineStatusPriorityLocation
                            MachinePriorityWidth = uc.MachinePriorityWidth
                            MachinePriorityHeight = uc.MachinePriorityHeight
                            bolMachinePriorityLeftBox = uc.bolMachinePriorityLeftBox
                            bolMachinePriorityRightBox = uc.bolMachinePriorityRightBox
                        End If
                    End If

                    ' The gauge's current values replace the stored fields; if reading them
                    ' throws, the earlier field values are sent instead.
                    If Not ucGauge Is Nothing Then
                        Try
                            With ucGauge
                                intMin_value = .min_value
                                intMax_value = .max_value
                                intMinor_tick_count = .minor_tickcount
                                intMajor_tick_count = .major_tickcount

                                intDecimals_shown = .number_of_decimals_shown
                            End With
                        Catch ex As Exception
                        End Try
                    End If

                    ' load standard files for all objects
                    frmSettings2.load_standard_controls(Location.X, Location.Y, Width, Height, splitter_position)
                    ' load title data
                    frmSettings2.initiialize(strTitle, bolHeader_text_active)

                    ' load limit_data , structure is     "start," & "end," & "color,"

                    If bolEdit_mode Then
                        ' This inner test always passes here because the enclosing block already
                        ' requires edit mode.
                        frmSettings2.edit_mode_enabled()


                        ' load creator data
                        If bolCreator Then
                            ' Only creators receive the full set of editable sections; other users
                            ' get the standard controls and title alone.
                            frmSettings2.load_form(strType)

                            frmSettings2.load_header_text_data(bolHeader_text_active, bolBorderless, strHeader_text, lblHeader_text.Font, header_text_color, 0, 0)

                            frmSettings2.load_limits_data(dblRange_1_start, dblRange_1_end, colRange_1.Name,
                                                 dblRange_2_start, dblRange_2_end, colRange_2.Name,
                                                 dblRange_3_start, dblRange_3_end, colRange_3.Name,
                                                 dblRange_4_start, dblRange_4_end, colRange_4.Name, colDefault_color.Name)

                            ' set colored limits
                            frmSettings2.load_colored_limits_data(dblRange_Red_start, dblRange_Red_end, dblRange_Yellow_start, dblRange_yellow_end, dblRange_Green_start, dblRange_Green_end)

                            ' load number (int data
                            frmSettings2.load_numbers_data(intMin_value, intMax_value, intDecimals_shown, intMinor_tick_count, intMajor_tick_count)

                            ' Rows are passed one higher and columns unchanged: a stored row_from
                            ' of 0 is shown as 1, and the reset value -1 as 0.
                            frmSettings2.load_excel_settings(column_from, column_to, row_from + 1, row_to + 1)

                            frmSettings2.load_other3_data(number_of_visible_letters, strText_color, bolBold, bolItalic, bolStrikethrough, bolUnderlined, bolAutosize, bolWorking_hours_only, showGridColumnHeaders)

                            frmSettings2.load_other2_data(bolGradient, bolTo_light, gradient_direction, bolOnly_stop_color, bolMachine_description, bolStop_group, bolHorizontal_split,
                                                         bolWarnIfNoStopReason, intWarnIfNoStopReasonTimeBeforeWarning, strWarnIfNoStopReasonColor, ShowMachinePriority, strMachinePriorityLocation,
                                                         MachinePriorityWidth, MachinePriorityHeight, bolMachinePriorityLeftBox, bolMachinePriorityRightBox)
                        End If

                    End If

                    ' Initialization is marked complete only after every load call. Show(Me) makes
                    ' this form the owner, and settings_window_active stays set until
                    ' settings_closing clears it.
                    frmSettings2.initialization_completed()
                    frmSettings2.Show(Me)
                    settings_window_active = True
                Else
                    frmSettings2.Focus()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - open_settings, message: " & ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Turns a zero-based column index into spreadsheet letters in bijective base 26. For 27: 27
    ''' Mod 26 = 1 gives "B", then 27 \ 26 - 1 = 0 gives "A", then -1 ends the loop, so the result
    ''' is "AB". Likewise 0 gives "A" and 26 gives "AA".
    ''' </summary>
    Private Function numbers_to_letters(number As Integer) As String
        Dim result As String

        Do
            Try
                result = Convert.ToChar(Convert.ToInt32("A"c) + (number Mod (Convert.ToInt32("Z"c) - Convert.ToInt32("A"c) + 1))) & result
                number = number \ (Convert.ToInt32("Z"c) - Convert.ToInt32("A"c) + 1) - 1
            Catch ex As Exception
                logg("Exception in frmDashboard_graph_viewer - numbers_to_letters, message: " & ex.Message)
            End Try
        Loop While number >= 0

        Return result
    End Function

#Region "close settings"

    ''' <summary>
    ''' Clearing the flag lets the next open_settings create a fresh dialog instead of focusing a
    ''' closed one.
    ''' </summary>
    Private Sub settings_closing() Handles frmSettings2.FormClosed, frmSettings.FormClosed
        settings_window_active = False
    End Sub
#End Region

    ''' <summary>
    ''' Expanding Panel2 shows the pivot field list beside the chart; hide_grid collapses it again.
    ''' </summary>
    Private Sub show_grid() Handles frmSettings2.show_graph_fields, frmSettings.button_up_pressed
        scPivot_grid_split.Panel2Collapsed = False
    End Sub

    Private Sub hide_grid() Handles frmSettings2.hide_graph_fields, frmSettings.button_down_pressed
        scPivot_grid_split.Panel2Collapsed = True
    End Sub

#End Region

    ''' <summary>
    ''' On each tick, update_frequency is set to RealUpdateFrequency. A load starts only if the
    ''' previous one has finished, so a slow load causes skipped ticks, not overlapping runs;
    ''' RunWorkerAsync would throw on a busy worker.
    ''' </summary>
    Private Sub timer_fireing() Handles timUpdate_frequency.Tick
        If update_frequency <> RealUpdateFrequency Then
            update_frequency = RealUpdateFrequency
        End If

        If Not bgwLoad_data.IsBusy Then
            bgwLoad_data.RunWorkerAsync()
            ' A one-time interval offset is subtracted on the first tick that starts a load, and
            ' -1 then marks that no offset is pending. For example, an Interval of 65000 with an
            ' offset of 5000 becomes 60000.
            If bolTimer_updated And Not intTimer_updated_with = -1 Then
                bolTimer_updated = False
                timUpdate_frequency.Interval = timUpdate_frequency.Interval - intTimer_updated_with
                intTimer_updated_with = -1
            End If
        End If
    End Sub
#Region "set return val"

    ''' <summary>
    ''' Serializes the layout of the control used by strType into strXmlLayout1, plus the chart for
    ''' "graph" or the column-header flag for grids into strXmlLayout2. Each failure sets the
    ''' affected field to Nothing. Types without a branch, such as spreadsheets, keep whatever is
    ''' already stored.
    ''' </summary>
    Private Sub store_layout_in_xml()
        If strType = "graph" Then
            Try
                Dim mstream As New MemoryStream()
                pgGrid.SaveLayoutToStream(mstream)
                ' The stream is rewound after writing so ReadToEnd returns the saved layout rather
                ' than nothing.
                mstream.Position = 0

                Dim reader As New StreamReader(mstream)
                strXmlLayout1 = reader.ReadToEnd()

                reader.Close()
                mstream.Close()
                reader.Dispose()
                mstream.Dispose()
            Catch ex As Exception
                logg("Exception in frmDashboard_object_viewer - store_xml_in_layout, error when reading stream for pivotgrid xml. Exception: " & ex.Message)
                strXmlLayout1 = Nothing
            End Try

            Try
                Dim mstream As New MemoryStream()
                mstream.Seek(0, SeekOrigin.Begin)
                ccPivotChart.SaveToStream(mstream)
                mstream.Position = 0

                Dim reader As New StreamReader(mstream)
                strXmlLayout2 = reader.ReadToEnd()

                reader.Close()
                mstream.Close()
                reader.Dispose()
                mstream.Dispose()
            Catch ex As Exception
                logg("Exception in frmDashboard_object_viewer - store_xml_in_layout, error when reading stream for pivot chart xml. Exception: " & ex.Message)
                strXmlLayout2 = Nothing
            End Try

        ElseIf strType = "grid" Or strType = "grid_multiline" Then
            Try
                Dim mstream As New MemoryStream()
                gvGrid.SaveLayoutToStream(mstream)
                mstream.Position = 0

                Dim reader As New StreamReader(mstream)
                strXmlLayout1 = reader.ReadToEnd()

                reader.Close()
                mstream.Close()
                reader.Dispose()
                mstream.Dispose()

                ' For grids, strXmlLayout2 holds the header flag as "True" or "False", not XML.
                strXmlLayout2 = showGridColumnHeaders.ToString
            Catch ex As Exception
                logg("Exception in frmDashboard_object_viewer - store_xml_in_layout, error when reading stream for grid xml. Exception: " & ex.Message)
                strXmlLayout1 = Nothing
            End Try
        ElseIf strType = "gauge" Or strType = "opc_gauge" Then
            Try
                Dim mstream As New MemoryStream()
                ucGauge.gauge.SaveLayoutToStream(mstream)
                mstream.Position = 0

                Dim reader As New StreamReader(mstream)
                strXmlLayout1 = reader.ReadToEnd()

                reader.Close()
                mstream.Close()
                reader.Dispose()
                mstream.Dispose()
            Catch ex As Exception
                logg("Exception in frmDashboard_object_viewer - store_xml_in_layout, error when reading stream for gauge xml. Exception: " & ex.Message)
                strXmlLayout1 = Nothing
            End Try
        ElseIf strType = "counter" Or strType = "opc_counter" Then
            Try
                Dim mstream As New MemoryStream()
                ucGauge.gcDigital.SaveLayoutToStream(mstream)
                mstream.Position = 0

                Dim reader As New StreamReader(mstream)
                strXmlLayout1 = reader.ReadToEnd()

                reader.Close()
                mstream.Close()
                reader.Dispose()
                mstream.Dispose()
            Catch ex As Exception
                logg("Exception in frmDashboard_object_viewer - store_xml_in_layout, error when reading stream for counter xml. Exception: " & ex.Message)
                strXmlLayout1 = Nothing
            End Try
        ElseIf strType = "moving_text" Then
            ' The moving-text branch reads its layout from the same digital gauge control as the
            ' counter branch.
            Try
                Dim mstream As New MemoryStream()
                ucGauge.gcDigital.SaveLayoutToStream(mstream)
                mstream.Position = 0

                Dim reader As New StreamReader(mstream)
                strXmlLayout1 = reader.ReadToEnd()

                reader.Close()
                mstream.Close()
                reader.Dispose()
                mstream.Dispose()
            Catch ex As Exception
                logg("Exception in frmDashboard_object_viewer - store_xml_in_layout, error when reading stream for counter xml. Exception: " & ex.Message)
                strXmlLayout1 = Nothing
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Save requests from both settings forms and from the layout handler all lead to one
    ''' SaveDashboardObject call.
    ''' </summary>
    Private Sub save_layout() Handles frmSettings.save_layout_pressed, frmSettings2.save_layout, lhLayout_handler.Save_settings_dashboard
        SaveDashboardObject()
    End Sub

#End Region

End Class
