' Loads two datasets from the Fensavo JSON service, binds them to their grids and moves the user
' between the uncoded-stops, stop-group and stop-reason tabs as rows are picked. The first dataset
' holds the uncoded stops of the last 24 hours and the second holds the machine's stop reasons and
' groups. Downloads run either inline or on a BackgroundWorker. On the worker, DoWork only fills a
' dataset field, and RunWorkerCompleted then binds the grids on the UI thread. Fields such as
' dsUncodedStops, dsStopReasonAndGroups, bolViewStopGroup and the strSelected values carry state
' from the download step through layout to selection. The title panel also lets the user drag the
' parent form with the left mouse button.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IFont


    ''The dataset for resolving uncoded stops

    ''The dataset for the listing of all Stop Reasons And StopGroups

    ''Whether or not we are currently browsing the stop groups

    ''The primary key of the currently selected stop

    ''Weather or not we are using the ucStopReason to select reason for
    ''its intended purpose or to display information from stops occured in the past


    ' hantering av layout




    Private Sub EditSelectedStopReason()

        ' In history mode the history grid selection and intSelectedHistoricalStops must both be
        ' set, otherwise the uncoded-stops grid and intSelectedStop. The stored value must be
        ' above zero. Either way the group tab opens when a group download set bolViewStopGroup,
        ' else the reason tab. Both failure cases show the same message 2328.
        Try
            If bolHistory = True Then

                If gvHistory.SelectedRowsCount > 0 Then

                    If intSelectedHistoricalStops > 0 Then

                        If bolViewStopGroup = True Then
                            Me.tabStopReason.SelectedTabPage = Me.tabpStopGroup
                        Else
                            Me.tabStopReason.SelectedTabPage = Me.tabpStopReason
                        End If

                        translateTitle()
                    Else
                        MsgBox(tlFensavo.Tl(2328), MsgBoxStyle.Information)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(2328), MsgBoxStyle.Information)
                End If


            Else

                If gvUncodedStops.SelectedRowsCount > 0 Then
                    If intSelectedStop > 0 Then

                        If bolViewStopGroup = True Then
                            Me.tabStopReason.SelectedTabPage = Me.tabpStopGroup
                        Else
                            Me.tabStopReason.SelectedTabPage = Me.tabpStopReason
                        End If

                        translateTitle()
                    Else
                        MsgBox(tlFensavo.Tl(2328), MsgBoxStyle.Information)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(2328), MsgBoxStyle.Information)
                End If


            End If
        Catch ex As Exception

        End Try

    End Sub


    Private Sub EditSelectedStopText()

        Try

            ' With no uncoded-stop row selected the user gets the same message 2328 as in
            ' EditSelectedStopReason.
            If gvUncodedStops.SelectedRowsCount > 0 Then

            Else
                MsgBox(tlFensavo.Tl(2328), MsgBoxStyle.Information)
            End If

        Catch ex As Exception
        End Try

    End Sub


    Private Sub wubpButtonPanel_ButtonUnchecked(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles wubpUncodedStopsButtonPanel.ButtonUnchecked

        Try


            ''The tag holds the shortname of the button
            Select Case UCase(e.Button.Properties.Tag)
            End Select

        Catch ex As Exception
        End Try
    End Sub


    Private Sub wubpStopReasonsCloseButtonPanel_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs)
        Dim msg As String

        Try


            ''The tag holds the shortname of the button
            Select Case UCase(e.Button.Properties.Tag)
                ''The user has clicked on the Close Button

                Case "CLOSE"
                    ' Closes the hosting form rather than only this control. If the control sits
                    ' on no form, ParentForm is Nothing, and the resulting NullReferenceException
                    ' is caught and logged below.
                    Dim parent As Form = MyBase.ParentForm()
                    parent.Close()
            End Select


        Catch ex As Exception
            msg = "Errors occurred in wubpButtonPanel_Click, message : " & ex.Message
            logg(msg)
        End Try
    End Sub


    Private Sub gcTitle_MouseDown(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseDown

        Try


            ' The left button stores the cursor's offset from the form's top-left corner in screen
            ' coordinates, so MouseMove can keep that offset fixed. Example: cursor X 500 and form
            ' Left 300 give mouse_x_pos 200, and a later cursor X 650 moves Left to 450. The right
            ' button cancels any drag and maximizes instead.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                drag = True
                mouse_x_pos = Windows.Forms.Cursor.Position.X - MyBase.ParentForm.Left
                mouse_y_pos = Windows.Forms.Cursor.Position.Y - MyBase.ParentForm.Top
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                drag = False
                MaximizeWindow()
            End If


        Catch ex As Exception

        End Try

    End Sub


    Private Sub gcTitle_MouseMove(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseMove

        Try


            ' Cursor.Position is in screen coordinates, unlike e.Location, so the stored offset
            ' stays valid while the form moves under the cursor.
            If drag = True Then
                MyBase.ParentForm.Top = Windows.Forms.Cursor.Position.Y - mouse_y_pos
                MyBase.ParentForm.Left = Windows.Forms.Cursor.Position.X - mouse_x_pos
            End If


        Catch ex As Exception

        End Try

    End Sub

    ' Make the control not draggable.
    Private Sub gcTitle_MouseUp(sender As Object, e As MouseEventArgs) Handles gcTitle.MouseUp
        ' Any button release ends the drag, so later moves without a fresh left press leave the
        ' form in place.
        drag = False
    End Sub

    ''' <summary>
    ''' With background download on, the grid is bound later in RunWorkerCompleted. A call made
    ''' while the worker is busy is dropped, not queued. Otherwise the stops are downloaded and
    ''' bound on the caller's thread, and the tab is not switched.
    ''' </summary>
    Private Sub startDownloadUncodedStops()
        Try


            'Uncoded stops
            If bolBackgroundDownload Then
                If bgwDownloadUncodedStops.IsBusy <> True Then
                    ' Start the asynchronous operation.
                    bgwDownloadUncodedStops.RunWorkerAsync()
                End If
            Else
                downloadUncodedStops()
                restoreUncodedStopLayout()
            End If

        Catch ex As Exception
            logg("exception occured in ucStopReason - startDownloadUncodedStops")
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it only fills dsUncodedStops and leaves all grid work to
    ''' RunWorkerCompleted. downloadUncodedStops catches its own exceptions, so e.Error in the
    ''' completed handler stays Nothing.
    ''' </summary>
    Private Sub bgwDownloadUncodedStops_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDownloadUncodedStops.DoWork
        Try
            downloadUncodedStops()

        Catch ex As Exception
            logg("Exception occured in ucStopReason - bgwDownloadUncodedStops_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes two service calls in sequence. The status view supplies the current shift code, which
    ''' the stops query then takes as a parameter. A failed status call skips the second call
    ''' entirely.
    ''' </summary>
    Private Sub downloadUncodedStops()
        Try


            Dim dtStart As DateTime
            Dim dtStop As DateTime
            Dim dteTimeTickCount1 As DateTime
            Dim dteTimeTickCount2 As DateTime
            Dim dteTimeTickCount3 As DateTime

            Dim returnjData As FensavoReturnData

            ' An empty MachineID throws. The catch below only logs it, so dsUncodedStops keeps
            ' whatever value it had before.
            If MachineID <> "" Then

                ' Four timestamps bracket the status call, the stops call and the dataset
                ' assignment. They are logged below as three spans in milliseconds.
                dteTimeTickCount1 = Now

                ''Get all the stops from the last 24 hours
                dtStart = DateAdd(DateInterval.Hour, -24, Now)
                ' Example window: if Now is 14:30:00, start_date is 14:30:00 the previous day and
                ' stop_date is 14:30:00 today, both sent as yyyy-MM-dd HH:mm:ss.
                dtStop = Now

                logg("objws.url: " & objws.Url)


                Dim getStatusJsondata As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_status_view_client)
                getStatusJsondata.AddValue("machine_id", MachineID)
                returnjData = getStatusJsondata.Execute()


                ' If the status call fails, it is logged and dsUncodedStops is cleared.
                If returnjData.call_code = 0 Then

                    ' Reads the first row of the first returned table. An empty table or a
                    ' non-numeric code throws, and the outer catch logs it.
                    Dim str0 As String = returnjData.GetReturnValue.Tables(0).Rows(0).Item("current_shift_code")

                    intUncodedStopsShift = Convert.ToInt32(str0)
                    dteTimeTickCount2 = Now


                    Dim executeJson As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_stop_without_stop_reason)
                    executeJson.AddValue("machine_id", MachineID)
                    executeJson.AddValue("start_date", Strings.Format(dtStart, "yyyy-MM-dd HH:mm:ss"))
                    executeJson.AddValue("stop_date", Strings.Format(dtStop, "yyyy-MM-dd HH:mm:ss"))
                    executeJson.AddValue("shift_code", intUncodedStopsShift)
                    ' The interval enum is sent as its integer value.
                    executeJson.AddValue("interval", CInt(enmUncodedStopsInterval))

                    logg("executeJson.url: " & executeJson.URL)


                    Dim returnData As FensavoReturnData = executeJson.Execute

                    dteTimeTickCount3 = Now


                    ' Only call_code 0 counts as success. Any other code leaves dsUncodedStops
                    ' Nothing, which restoreUncodedStopLayout then treats as no data and answers
                    ' by setting bolAbortStartup.
                    If returnData.call_code = 0 Then
                        dsUncodedStops = returnData.GetReturnValue

                        Dim dteTimeTickCount4 As DateTime
                        dteTimeTickCount4 = Now

                        Dim ts1 As TimeSpan

                        Dim ts2 As TimeSpan

                        Dim ts3 As TimeSpan
                        ts1 = dteTimeTickCount2 - dteTimeTickCount1

                        ts2 = dteTimeTickCount3 - dteTimeTickCount2

                        ts3 = dteTimeTickCount4 - dteTimeTickCount3
                        logg("ucStopReason - downloadUncodedStops, timespan1: " & ts1.TotalMilliseconds & ", timespan2: " & ts2.TotalMilliseconds & ", timespan3: " & ts3.TotalMilliseconds)


                    Else


                        logg("ucStopReason - bgwDownloadUncodedStops_DoWork, call_code: " & returnData.call_code & ", call_message: " & returnData.call_message)
                        dsUncodedStops = Nothing
                    End If
                Else
                    logg("ucStopReason - downloadUncodedStops, status call_code: " & returnjData.call_code & ", call_message: " & returnjData.call_message)
                    dsUncodedStops = Nothing
                End If
            Else

                Throw New Exception("No Machine Selected, aborting download")

            End If
        Catch ex As Exception

            logg("Exception occured in ucStopReason - downloadUncodedStops, message: " & ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Runs on the UI thread once DoWork ends. It binds and switches to the uncoded-stops tab
    ''' whether or not the download succeeded.
    ''' </summary>
    Private Sub bgwDownloadUncodedStops_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwDownloadUncodedStops.RunWorkerCompleted

        restoreUncodedStopLayout()
        Me.tabStopReason.SelectedTabPage = Me.tabpUncodedStops
    End Sub


    ''' <summary>
    ''' Sets bolAbortStartup for a Nothing dataset, a dataset with no tables, zero rows or any
    ''' exception. An empty table is still bound to the grid. If load_settings_to_grid returns
    ''' False, no saved layout was applied. A default is then built: five columns shown in fixed
    ''' order, all others hidden, captions translated from field names, and the two times in "G"
    ''' format (general date, long time).
    ''' </summary>
    Private Sub restoreUncodedStopLayout()

        Try
            If Not dsUncodedStops Is Nothing AndAlso dsUncodedStops.Tables.Count > 0 Then

                If dsUncodedStops.Tables(0).Rows.Count = 0 Then
                    bolAbortStartup = True
                End If

                gcUncodedStops.DataSource = dsUncodedStops.Tables(0)

                If lhUncodedStopsLayoutHandler.load_settings_to_grid(False) = False Then
                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvUncodedStops.Columns
                        If col.FieldName = "machine_id" Then
                            col.Visible = True
                            col.VisibleIndex = 0
                        ElseIf col.FieldName = "mintime" Then
                            col.Visible = True
                            col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            col.DisplayFormat.FormatString = "G"
                            col.VisibleIndex = 1
                        ElseIf col.FieldName = "maxtime" Then
                            col.Visible = True
                            col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            col.DisplayFormat.FormatString = "G"
                            col.VisibleIndex = 2
                        ElseIf col.FieldName = "tot_stop_time_formatted" Then
                            col.Visible = True
                            col.VisibleIndex = 3

                        ElseIf col.FieldName = "stop_reason" Then
                            col.Visible = True
                            col.VisibleIndex = 4
                        Else
                            col.Visible = False
                        End If
                        col.Caption = ttTranslateTable.translate(col.FieldName)

                    Next

                    ' Reapplies the five visible indexes after the loop, so the final order does
                    ' not depend on the order the columns were enumerated. A missing column throws
                    ' here and the rest of this block is skipped.
                    Try
                        Me.gvUncodedStops.Columns("machine_id").VisibleIndex = 0
                        Me.gvUncodedStops.Columns("mintime").VisibleIndex = 1
                        Me.gvUncodedStops.Columns("maxtime").VisibleIndex = 2
                        Me.gvUncodedStops.Columns("tot_stop_time_formatted").VisibleIndex = 3
                        Me.gvUncodedStops.Columns("stop_reason").VisibleIndex = 4
                    Catch ex As Exception

                    End Try
                End If

                ' Clears any selection so no stop is picked until the user chooses one, which the
                ' selection checks in EditSelectedStopReason rely on.
                gvUncodedStops.ClearSelection()
                ShouldUpDownButtonsShowUncodedStop()
            Else
                bolAbortStartup = True
                Throw New Exception("No data in the dataset dsUncodedStops")
            End If
        Catch ex As Exception

            bolAbortStartup = True
            logg("Exception occured in ucStopReason - restoreUncodedStopLayout, message: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Downloads all Stop Reasons and Groups, should be run async
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub downloadStopReasons()
        ' Runs only on the background worker, and a call made while it is busy is ignored. The
        ' grids are bound in bgwDownloadStopReasons_RunWorkerCompleted.
        Try

            If bgwDownloadStopReasons.IsBusy <> True Then
                ' Start the asynchronous operation.
                bgwDownloadStopReasons.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("exception occured in ucStopReason - bgwDownloadUncodedStops")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only sets dsStopReasonAndGroups. MachineID is not checked
    ''' here, so an empty value goes to the service as is.
    ''' </summary>
    Private Sub bgwDownloadStopReasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDownloadStopReasons.DoWork
        Try
            Dim executeJson As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_stop_reason_list_for_machine)
            executeJson.AddValue("machine_id", MachineID)
            Dim returnData As FensavoReturnData = executeJson.Execute

            If returnData.call_code = 0 Then

                dsStopReasonAndGroups = returnData.GetReturnValue
            Else
                logg("clsMachineSpecificStopReasonData - loadDataSet, call_code: " & returnData.call_code & ", call_message: " & returnData.call_message)
                dsStopReasonAndGroups = Nothing
            End If


        Catch ex As Exception
            logg("Exception occured in ucStopReason - bgwDownloadStopReasons_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwDownloadStopReasons_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwDownloadStopReasons.RunWorkerCompleted

        handleStopReasonAndGroupsDownloaded()

    End Sub

    ''' <summary>
    ''' Binds each table only if it is present by name. bolViewStopGroup is set True only when the
    ''' groups table exists and is never cleared here, so a True from an earlier download persists.
    ''' Each default layout shows a single column with a caption from tlFensavo.
    ''' </summary>
    Private Sub handleStopReasonAndGroupsDownloaded()
        Try
            If Not dsStopReasonAndGroups Is Nothing Then

                If dsStopReasonAndGroups.Tables.Count > 0 Then
                    'stop_reason_group
                    If dsStopReasonAndGroups.Tables.Contains("object_stop_reason_groups") Then

                        Me.gcStopGroup.DataSource = dsStopReasonAndGroups.Tables("object_stop_reason_groups")
                        Me.bolViewStopGroup = True
                        If Me.lhStopGroupLayoutHandler.load_settings_to_grid(False) = False Then
                            For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvStopGroup.Columns
                                If col.FieldName = "description" Then
                                    col.Visible = True
                                    col.VisibleIndex = 0
                                    col.Caption = tlFensavo.Tl(1568)
                                Else
                                    col.Visible = False
                                    col.Caption = ttTranslateTable.translate(col.FieldName)
                                End If
                            Next
                        End If
                        gvStopGroup.ClearSelection()
                        ShouldUpDownButtonsShowStopGroup()

                        Me.gvStopGroup.Appearance.SelectedRow.BackColor = Color.Green
                        Me.gvStopGroup.Appearance.FocusedRow.BackColor = Color.Green
                        Me.gvStopGroup.Appearance.FocusedCell.BackColor = Color.Green

                        ' Handle -1 leaves no focused row, so the green focus colour set above
                        ' appears only once the user picks a group.
                        Me.gvStopGroup.FocusedRowHandle = -1

                    End If

                    'stop_reason
                    If dsStopReasonAndGroups.Tables.Contains("object_stop_reasons") Then
                        Me.gcStopReason.DataSource = dsStopReasonAndGroups.Tables("object_stop_reasons")

                        If Me.lhStopReasonLayoutHandler.load_settings_to_grid(False) = False Then
                            For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvStopReason.Columns
                                If col.FieldName = "stop_description" Then

                                    col.Visible = True
                                    col.VisibleIndex = 0
                                    col.Caption = tlFensavo.Tl(423)
                                Else
                                    col.Visible = False
                                    col.Caption = ttTranslateTable.translate(col.FieldName)
                                End If
                            Next
                        End If

                        Me.gvStopReason.Appearance.SelectedRow.BackColor = Color.Green
                        Me.gvStopReason.Appearance.FocusedRow.BackColor = Color.Green
                        Me.gvStopReason.Appearance.FocusedCell.BackColor = Color.Green

                        gvStopReason.ClearSelection()
                        ShouldUpDownButtonsShowStopReason()

                    End If
                Else
                    Throw New Exception("No data in the dataset dsStopReason")

                End If
            Else
                Throw New Exception("No data in the dataset dsStopReason")

            End If


        Catch ex As Exception
            logg("Exception occured in ucStopReason - bgwDownloadStopReasons_RunWorkerCompleted, message: " & ex.Message)
        End Try

        ' Sits outside the Try, so a tab is still chosen even when the dataset was missing and an
        ' exception was logged.
        SelecteStopGroupOrStopReason()
    End Sub

    ''' <summary>
    ''' Acts only for the uscStopReasons and uscAlternativeInterval functions. Any other
    ''' stopReasonFunction leaves the current tab unchanged.
    ''' </summary>
    Private Sub SelecteStopGroupOrStopReason()
        Select Case stopReasonFunction
            Case enmStopReasonFunction.uscStopReasons, enmStopReasonFunction.uscAlternativeInterval
                If bolViewStopGroup = True Then
                    Me.tabStopReason.SelectedTabPage = Me.tabpStopGroup
                Else
                    Me.tabStopReason.SelectedTabPage = Me.tabpStopReason
                End If

                translateTitle()
        End Select
    End Sub


    ''' <summary>
    ''' Selects the clicked Stop Group, filters the stop reasons for this group and displays them
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectStopGroup()
        ' Uses the first selected row's code to filter object_stop_reasons by group_id. A DBNull
        ' or empty code shows message 5792 instead.
        Try

            If gvStopGroup.SelectedRowsCount > 0 Then
                Dim row As DataRow = gvStopGroup.GetDataRow(gvStopGroup.GetSelectedRows()(0))

                strSelectedStopGroup = IIf(IsDBNull(row("code")), "", row("code"))
                If strSelectedStopGroup <> "" Then

                    Me.tabStopReason.SelectedTabPage = Me.tabpStopReason
                    gcTitle.Text = tlFensavo.Tl(2319)

                    Dim dataView As DataView = New DataView(Me.dsStopReasonAndGroups.Tables("object_stop_reasons"))
                    ' Single quotes are doubled for the RowFilter expression, so a code O'K
                    ' becomes group_id = 'O''K'.
                    dataView.RowFilter = "group_id = '" & Replace(strSelectedStopGroup, "'", "''") & "'"
                    ' ToTable binds a filtered copy. From here gcStopReason shows only this
                    ' group's reasons until handleStopReasonAndGroupsDownloaded rebinds the full
                    ' table.
                    gcStopReason.DataSource = dataView.ToTable

                Else
                    MsgBox(tlFensavo.Tl(5792), MsgBoxStyle.Information)
                End If
            Else
                MsgBox(tlFensavo.Tl(5792), MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            logg("Exception occured in ucStopReason - SelectStopGroup, message: " & ex.Message)
        End Try

    End Sub

    Private Sub SelectStopReason()
        Try


            If gvStopReason.SelectedRowsCount > 0 Then
                Dim row As DataRow = gvStopReason.GetDataRow(gvStopReason.GetSelectedRows()(0))

                ' "No selection" is the fallback for DBNull. A real stop_code with that exact text
                ' is also treated as nothing chosen and shows message 2319.
                strSelectedStopReason = IIf(IsDBNull(row("stop_code")), "No selection", row("stop_code"))
                strSelectedStopDescription = IIf(IsDBNull(row("stop_description")), "No selection", row("stop_description"))
                ' A missing external_command becomes an empty string, unlike the other two fields,
                ' and does not block the selection.
                strExternalCommand = IIf(IsDBNull(row("external_command")), "", row("external_command"))

                If strSelectedStopReason <> "No selection" Then

                    Me.tabStopReason.SelectedTabPage = Me.tabpStopReason

                    translateTitle()

                Else
                    MsgBox(tlFensavo.Tl(2319), MsgBoxStyle.Information)
                End If
            Else
                MsgBox(tlFensavo.Tl(2319), MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            logg("Exception occured in ucStopReason - SelectStopReason, message: " & ex.Message)
        End Try

    End Sub

End Class
