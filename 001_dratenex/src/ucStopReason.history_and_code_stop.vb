' Lets an operator code machine stops with a reason, either one request for the current stop or an
' upload of every marked row in a stop table, and browse past stops in a history grid. Clicks on
' the uncoded-stop and history grids toggle a row's selection, write "1" or "" into its "selected"
' column and keep intSelectedStop or intSelectedHistoricalStops in step; CodeStop later reads both
' the column and the counters. ShowHistoricalStops sets bolHistory, starts bgwLoadHistoricalStops
' and switches tab; DoWork fills dsStopReasonHistory and the completion handler binds it to
' gcHistory. DataManagerDataLoaded takes in stop-reason data only when its ID matches the one
' recorded for this machine. The Up/Down buttons on each button panel are shown only when the grid
' has more rows than it lays out.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking2010

Partial Public Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IFont

    'Monitor SelectStopReason/StopGroup

    'Dictionary to keep track of IDs of DataManager

    '***Positioning the buttons
    Private Sub ShouldUpDownButtonsShowUncodedStop()
        ' The arrows are shown only when RowsInfo, the rows the view currently lays out, is fewer
        ' than RowCount; for example 25 rows with 12 laid out shows both arrows, while 10 rows
        ' with 10 laid out hides them.
        Try
            Dim bolShowNavButtonUncodedStops As Boolean = False

            '***Hide/show the Up/Down-buttons on the WindowsUIButtonPanel-object.
            If gvUncodedStops.GetViewInfo.RowsInfo.Count < gvUncodedStops.RowCount Then
                bolShowNavButtonUncodedStops = True
            End If
            For Each btnButton As WindowsUIButton In Me.wubpUncodedStopsButtonPanel.Buttons
                ' The tag is upper-cased so matching ignores case, and buttons with any other tag
                ' keep their visibility.
                Select Case UCase(btnButton.Tag)
                    Case "ARROWUP"
                        btnButton.Visible = bolShowNavButtonUncodedStops
                    Case "ARROWDOWN"
                        btnButton.Visible = bolShowNavButtonUncodedStops
                End Select
            Next
        Catch ex As Exception
            logg("Errors occurred in ucStopReason - run_external_program_as_process, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as for the uncoded-stop grid, applied to gvStopReason and its own button panel.
    ''' </summary>
    Private Sub ShouldUpDownButtonsShowStopReason()
        Try
            Dim bolShowNavButtonStopReason As Boolean = False

            '***Hide/show the Up/Down-buttons on the WindowsUIButtonPanel-object.
            If gvStopReason.GetViewInfo.RowsInfo.Count < gvStopReason.RowCount Then
                bolShowNavButtonStopReason = True
            End If
            For Each btnButton As WindowsUIButton In Me.wubpStopReasonButtonPanel.Buttons
                Select Case UCase(btnButton.Tag)
                    Case "ARROWUP"
                        btnButton.Visible = bolShowNavButtonStopReason
                    Case "ARROWDOWN"
                        btnButton.Visible = bolShowNavButtonStopReason
                End Select
            Next
        Catch ex As Exception
            logg("Errors occurred in ucStopReason - run_external_program_as_process, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same rule for gvStopGroup; this is also the method called after the history grid is filled.
    ''' </summary>
    Private Sub ShouldUpDownButtonsShowStopGroup()
        Try
            Dim bolShowNavButtonStopGroup As Boolean = False

            '***Hide/show the Up/Down-buttons on the WindowsUIButtonPanel-object.
            If gvStopGroup.GetViewInfo.RowsInfo.Count < gvStopGroup.RowCount Then
                bolShowNavButtonStopGroup = True
            End If
            For Each btnButton As WindowsUIButton In Me.wubpStopGroupButtonPanel.Buttons
                Select Case UCase(btnButton.Tag)
                    Case "ARROWUP"
                        btnButton.Visible = bolShowNavButtonStopGroup
                    Case "ARROWDOWN"
                        btnButton.Visible = bolShowNavButtonStopGroup
                End Select
            Next
        Catch ex As Exception
            logg("Errors occurred in ucStopReason - run_external_program_as_process, message : " & ex.Message)
        End Try
    End Sub

#Region "Remove short stops"
    ''' <summary>
    ''' Rows whose tot_stop_time is below 300 are deleted, so 299 is removed and 300 is kept; the
    ''' caller's DataSet object is changed in place.
    ''' </summary>
    Private Sub remove_short_stops(ByRef ds As DataSet)
        Try

            For Each dr As DataRow In ds.Tables(0).Rows
                If dr.Item("tot_stop_time") < 300 Then
                    dr.Delete()
                End If
            Next
            ' AcceptChanges makes the deleted rows leave the table for good, and it also commits
            ' any other pending edits in the dataset, so they are no longer seen as changes.
            ds.AcceptChanges()
        Catch ex As Exception
            logg("Errors occurred in remove_short_stops, message : " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Handle button clicks"

    ''' <summary>
    ''' A new load starts only when the worker is idle; a second click during a load only switches
    ''' the tab again. The grid is filled later, in the worker's completion handler.
    ''' </summary>
    Private Sub ShowHistoricalStops()
        Try
            If Not Me.bgwLoadHistoricalStops.IsBusy Then
                Me.bgwLoadHistoricalStops.RunWorkerAsync()
            End If

            ' when the background worker is completed, the grid is filled, and it is checked if the gadgets should be visible

            '***Show the history-tab and hide the other tabs...
            bolHistory = True
            ' bolHistory set here makes CodeStop take its rows from dsStopReasonHistory, whatever
            ' stopReasonFunction holds.
            Me.tabStopReason.SelectedTabPage = tabpHistory

            translateTitle()

        Catch ex As Exception
            logg("Errors occurred in ucStopReason - ShowHistoricalStops, message : " & ex.Message)
        End Try
    End Sub

    Private Sub SelectHistoricalStop()


    End Sub

    Private Sub CodeStop()
        'This function codes the stop with the selected stop-reason
        'Handled in different ways depending on enmStopReasonFunction
        Try
            ' ds stays Nothing unless a branch below assigns it, and the later guard then skips
            ' coding.
            Dim ds As DataSet
            ' codeCurrentStop sends one request for the machine's current stop and touches no
            ' dataset; every other function codes the marked rows of a table.
            Select Case stopReasonFunction
                Case enmStopReasonFunction.codeCurrentStop
                    ' The username sent is prefixed with the calling application, for example
                    ' "dashboard, " followed by strUser; an unknown caller sends the logged-in
                    ' username instead.
                    Dim strUsername As String

                    'The reported username depends on the caller
                    If Caller = enmStopReasonApplication.Client Then
                        strUsername = "client, " & strUser
                    ElseIf Caller = enmStopReasonApplication.Dashboard Then
                        strUsername = "dashboard, " & strUser
                    ElseIf Caller = enmStopReasonApplication.eTouch Then
                        strUsername = "eTouch, " & strUser
                    Else
                        strUsername = usFensavo.Username
                    End If

                    ' The request carries only machine_id, username and stop_reason; the server
                    ' works out which stop is current.
                    Dim jdData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_stop_reason)
                    jdData.AddValue("machine_id", MachineID)
                    jdData.AddValue("username", strUsername)
                    jdData.AddValue("stop_reason", strSelectedStopReason)

                    Dim retVal As FensavoReturnData = jdData.Execute
                    ' call_code 0 means success and closes the hosting form; any other code is
                    ' logged and the form stays open.
                    If retVal.call_code = 0 Then
                        'information that stop reason was reported successfully. Close this window.
                        ParentForm.Close()
                    Else
                        logg("ucStopReason -CodeStop  - could not code stop, call_code: " & retVal.call_code & ", call_message: " & retVal.call_message)
                        Select Case retVal.call_message
                            ' The match is on the exact server text, so a change in that wording
                            ' sends the case to error_number instead of showing translated text
                            ' 6965.
                            Case "Failed to verify that current stop time is not exceding maximum stop length for the selected stop reason."
                                MsgBox(tlFensavo.Tl(6965))
                            Case Else
                                error_number(retVal.call_message)
                        End Select
                    End If
                Case Else
                    'First the data set calling must be established.
                    Try
                        'If history from eTouch or Client then read dsStopReasonHistory
                        If bolHistory Then
                            ' History takes precedence: once bolHistory is set, the history
                            ' dataset is coded even when the function is uncodedStops.
                            ds = dsStopReasonHistory
                        Else
                            'the table to be handled must now also depend on the calling from the functionality
                            'Defined by Select Case StopReasonFunction
                            Select Case stopReasonFunction
                                Case enmStopReasonFunction.uncodedStops
                                    ds = dsUncodedStops
                                Case enmStopReasonFunction.codeSpecificStop
                                    ' A specific stop has no grid clicks to count, so the counter
                                    ' is forced to 1 to pass the selection check below.
                                    Me.intSelectedStop = 1
                                    ds = dsStopNoDS
                                Case Else
                                    'Do nothing, there would not be the possibility to code a stop for other functionality
                            End Select

                        End If

                    Catch ex As Exception
                        'No stop code reason selected, do nothing. Selection of one code reason is crucial for coding stops. Button should also be set unenabled.

                    End Try


                    'Stop only get one code reason, all other will get the same code reason.

                    If (ds IsNot Nothing AndAlso ((Not bolHistory And intSelectedStop > 0) Or (bolHistory AndAlso intSelectedHistoricalStops > 0))) And Me.strSelectedStopReason <> "No selection" Then
                        'If there should be excuted an external command, do that...

                        If Me.strExternalCommand <> "" Then
                            ' Reached only when ds is set, the counter for the active grid is
                            ' above zero and a reason other than "No selection" is chosen; with
                            ' bolHistory False and intSelectedStop 0 nothing happens. The external
                            ' command runs before the upload and whatever its result.
                            run_external_program_as_process(Me.strExternalCommand)
                        End If

                        'First store the alternative to avoid it from being dirty
                        Dim strNewStopReasonObjectCode As String
                        ' The chosen reason is copied before the rows are changed, and this copy
                        ' is what goes to the upload call.
                        strNewStopReasonObjectCode = Me.strSelectedStopReason

                        'check if the stop should be sent or not.

                        Dim bolStopSend = True
                        ' Both flags are fixed at True here, so the log line always reports True
                        ' and the send branch below always runs.
                        Dim bolHistoryEdit = True

                        'Now translate the bolstopsend to a boolean, true if stop_send = 1

                        Dim bolShouldCodeStop As Boolean = CBool(bolStopSend)

                        logg("ucStopReason -CodeStop was clicked, bolStop_send = " & bolShouldCodeStop.ToString & ", bolStop_reason_history_edit = " & bolHistoryEdit.ToString)

                        If bolShouldCodeStop Then
                            Try
                                ' code stop

                                Dim strHostName As String
                                ' A failure to resolve the host name or an empty address list
                                ' throws into the catch below, which logs it, and nothing is
                                ' uploaded.
                                strHostName = System.Net.Dns.GetHostName
                                Dim strHostAdress As String

                                strHostAdress = System.Net.Dns.GetHostEntry(strHostName). _
                                AddressList.GetValue(0).ToString()
                                ' With bolProxy set, objws is replaced by the proxy client before
                                ' the upload call uses it.
                                If bolProxy Then
                                    objws = webservicelocal_proxy()
                                End If

                                'Set stop reason and stop reason description for all qualifed stops.
                                For Each dr As DataRow In ds.Tables(0).Rows
                                    ' A DBNull "selected" counts as 0 and never equals "1", so
                                    ' only rows marked by the grid click handlers get the new
                                    ' reason and description; all other rows keep theirs.
                                    If IIf(IsDBNull(dr("selected")), 0, dr("selected")) = "1" Then
                                        dr.Item("stop_reason") = Me.strSelectedStopReason
                                    End If
                                    If IIf(IsDBNull(dr("selected")), 0, dr("selected")) = "1" Then
                                        dr.Item("stop_description") = Me.strSelectedStopDescription
                                    End If
                                Next

                                ' The whole dataset, marked and unmarked rows alike, is sent with
                                ' the new reason and the machine id; the reply is upper-cased, so
                                ' "ok" also counts as success.
                                Dim strUploadResult As String = UCase(objws.fensavo_update_stop_and_stop_note_on_machine(StrCompany_id, StrCompany_key, ds, strNewStopReasonObjectCode, "", Me.MachineID))
                                If strUploadResult = "OK" Then
                                    'CODED OK, RAISE EVENT THAT STOP HAS BEEN CODED
                                    RaiseEvent StopsCoded()
                                    Select Case stopReasonFunction
                                        Case enmStopReasonFunction.uncodedStops
                                            'Only close the form if all stops are coded
                                            Dim intNoOfUncodedStops As Integer = 0
                                            ' The loop stops at the first unmarked row, so the
                                            ' count is only 0 or 1 and just tells whether any stop
                                            ' is still left; with 5 rows of which 3 are marked it
                                            ' becomes 1.
                                            For Each dr As DataRow In ds.Tables(0).Rows
                                                If IIf(IsDBNull(dr("selected")), 0, dr("selected")) <> "1" Then
                                                    intNoOfUncodedStops += 1
                                                    Exit For
                                                End If
                                            Next
                                            If intNoOfUncodedStops > 0 Then
                                                ' Some stops are still uncoded, so the list is
                                                ' downloaded again and the uncoded tab stays in
                                                ' front instead of closing.
                                                startDownloadUncodedStops()
                                                tabStopReason.SelectedTabPage = Me.tabpUncodedStops
                                                translateTitle()
                                            Else
                                                ParentForm.Close()
                                            End If

                                        ' A specific stop is a single stop, so success closes the
                                        ' form straight away.
                                        Case enmStopReasonFunction.codeSpecificStop
                                            ParentForm.Close()
                                        Case Else
                                            'All other cases, do nothing...
                                    End Select

                                Else
                                    ' Any reply other than OK shows translated warning 2224; the
                                    ' rows keep the reason written into them above.
                                    MsgBox(tlFensavo.Tl(2224), MsgBoxStyle.Exclamation, "Fensavo eTouch")
                                End If
                            Catch ex As Exception
                                logg("Exception occured in ucStopReason when changing stop, message: " & ex.Message)
                            End Try
                        End If 'Should the stop be sent or not
                    End If
            End Select

        Catch ex As Exception
            logg("Exception occured in ucStopReason - CodeStop, message: " & ex.Message)
        End Try

    End Sub
#End Region
#Region " Run external program "
    Private Sub run_external_program_as_process(ByVal strCommand As String)
        Dim eStart As New Process
        Try

            ' The whole string is used as the file name with no separate arguments; a start
            ' failure is logged and nothing else happens.
            eStart.StartInfo.FileName = strCommand
            eStart.Start()

        Catch ex As Exception
            logg("Errors occurred in ucStopReason - run_external_program_as_process, message : " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Handle button visibility for position buttons: start"

    '*** MouseDown on the row to check and change the stop reason selection also
    Private Sub gvStop_reason_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gvUncodedStops.MouseDown
        '*** MouseDown to select..
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView

        ' The hit test needs the sender to be a GridView; this handler is wired only to
        ' gvUncodedStops.
        View = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(New Point(e.X, e.Y))

        ' Clicks on the header or empty space are ignored and keep the grid's default handling.
        If hi.InRow Then

            '***Running it on row that is NOT the header...

            '***Select/deselect this row (click)...
            If TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).IsRowSelected(hi.RowHandle) Then
                ' A click on a marked row unmarks it, lowers intSelectedStop and clears
                ' "selected"; a click on an unmarked row does the reverse, so the counter and the
                ' column stay in step for CodeStop.
                TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).UnselectRow(hi.RowHandle)
                intSelectedStop -= 1
                Dim dr = Me.gvUncodedStops.GetDataRow(hi.RowHandle)
                dr.Item("selected") = ""

            Else
                TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).SelectRow(hi.RowHandle)
                intSelectedStop += 1
                Me.gvUncodedStops.GetDataRow(hi.RowHandle).Item("selected") = "1"
            End If
            TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = hi.RowHandle

            ' Marking the event handled stops the grid's own mouse processing from changing the
            ' selection a second time.
            DevExpress.Utils.DXMouseEventArgs.GetMouseArgs(e).Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Same toggle as for uncoded stops, but on the history grid and feeding
    ''' intSelectedHistoricalStops, which CodeStop checks when bolHistory is set.
    ''' </summary>
    Private Sub gvHistory_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles gvHistory.MouseDown
        '*** MouseDown to select..
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView

        View = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = View.CalcHitInfo(New Point(e.X, e.Y))

        If hi.InRow Then

            '***Running it on row that is NOT the header...

            '***Select/deselect this row (click)...
            If TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).IsRowSelected(hi.RowHandle) Then
                TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).UnselectRow(hi.RowHandle)
                intSelectedHistoricalStops -= 1
                Dim dr = Me.gvHistory.GetDataRow(hi.RowHandle)
                dr.Item("selected") = ""

            Else
                TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).SelectRow(hi.RowHandle)
                intSelectedHistoricalStops += 1
                Me.gvHistory.GetDataRow(hi.RowHandle).Item("selected") = "1"
            End If
            TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = hi.RowHandle

            DevExpress.Utils.DXMouseEventArgs.GetMouseArgs(e).Handled = True
        End If

    End Sub

#End Region

#Region "History"
    ''' <summary>
    ''' This runs on the worker thread and only assigns the dataset; all grid work waits for the
    ''' completion handler.
    ''' </summary>
    Private Sub bgwLoadHistoricalStops_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoadHistoricalStops.DoWork

        ' If the call throws, dsStopReasonHistory keeps its earlier value, possibly Nothing, and
        ' the completion handler deals with that.
        Try
            'get the stops for the given interval and fill this into the choosen dataset
            dsStopReasonHistory = objws.fensavo_get_extended_stop_reason_history_alt_interval_16_1_12(StrCompany_id, StrCompany_key, Me.strMachineID, Me.enmHistoryStopsInterval)
        Catch ex As Exception
            'If data cannot be downloaded the dataset is left as it is, and missing data is handled when the download has been completed.
        End Try

    End Sub
    ''' <summary>
    ''' Binding is done here rather than in DoWork, because this handler runs once the download has
    ''' ended and the grid can be updated safely.
    ''' </summary>
    Private Sub bgwLoadHistoricalStops_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoadHistoricalStops.RunWorkerCompleted
        handleStopReasonHistoryDownloaded()
    End Sub
#End Region

#Region "Loading"
    Private Sub wubpLoading_cancel_ButtonClick(sender As Object, e As ButtonEventArgs) Handles wubpLoading_cancel.ButtonClick
        Try
            ' Only the CANCEL and MAXIMIZE tags do anything; other buttons on this panel are
            ' ignored.
            Select Case UCase(e.Button.Properties.Tag)
                Case "CANCEL"
                    ParentForm.Close()
                Case "MAXIMIZE"
                    MaximizeWindow()
            End Select
        Catch ex As Exception
            logg("Errors occurred in wubpButtonPanel_Click, message : " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Timer"
    ''' <summary>
    ''' Each tick closes the hosting form with no further check.
    ''' </summary>
    Private Sub tmrCloseWindow_Tick(sender As Object, e As EventArgs) Handles tmrCloseWindow.Tick
        ParentForm.Close()
    End Sub
#End Region

    Private Sub DataManagerDataLoaded(data As clsData) Handles dmDataManager.dataLoaded

        Try

            ' Only MachineSpecificStopReason data whose ID equals the ID recorded for this machine
            ' in dictDataManagerID is used; loads for other machines or older requests are
            ' ignored, and so is any load when the machine has no entry.
            If data.getDataType = clsData.enmDataType.MachineSpecificStopReason AndAlso dictDataManagerID.ContainsKey(Me.strMachineID) AndAlso dictDataManagerID.Item(Me.strMachineID) = data.ID Then

                'A dataset from DataManager has been loaded
                Me.dsStopReasonAndGroups = CType(data.getData, DataSet)
                ' The dataset is stored before the handler runs, because the handler reads it from
                ' dsStopReasonAndGroups.
                handleStopReasonAndGroupsDownloaded()

            End If
        Catch ex As Exception
            logg("Exception in ucStopReason - DataManagerDataLoaded, message: " & ex.Message)
        End Try

    End Sub

    Private Sub handleStopReasonHistoryDownloaded()
        Try
            ' A missing dataset or one with no tables is thrown as an error and only logged; a
            ' dataset that lacks the object_stop_reason_history table is passed over without any
            ' message.
            If dsStopReasonHistory IsNot Nothing AndAlso dsStopReasonHistory.Tables.Count > 0 Then
                If dsStopReasonHistory.Tables.Contains("object_stop_reason_history") Then
                    Me.gcHistory.DataSource = dsStopReasonHistory.Tables.Item("object_stop_reason_history")

                    '*** If the layout exist, then load it

                    If Not Me.lhHistoryLaoyutHandler.load_settings_to_grid(False) Then
                        ' no layout found, set sensible fields
                        For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvHistory.Columns
                            ' With no saved layout, only machine_id, mintime, maxtime,
                            ' tot_stop_time and stop_reason are shown, in that order, and the two
                            ' times use the "G" date-time format.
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
                            ElseIf col.FieldName = "tot_stop_time" Then
                                col.Visible = True
                                col.VisibleIndex = 3
                            ElseIf col.FieldName = "stop_reason" Then
                                col.Visible = True
                                col.VisibleIndex = 4
                            Else
                                col.Visible = False
                            End If
                            ' Captions come from the translation table keyed by the field name,
                            ' for hidden columns too.
                            col.Caption = ttTranslateTable.translate(col.FieldName)
                        Next

                        Try
                            ' The indexes are set again after the loop so the final order does not
                            ' depend on the order the columns were visited in; a missing column
                            ' throws here and is ignored.
                            Me.gvHistory.Columns("machine_id").VisibleIndex = 0
                            Me.gvHistory.Columns("mintime").VisibleIndex = 1
                            Me.gvHistory.Columns("maxtime").VisibleIndex = 2
                            Me.gvHistory.Columns("tot_stop_time").VisibleIndex = 3
                            Me.gvHistory.Columns("stop_reason").VisibleIndex = 4
                        Catch ex As Exception
                            ' do nothing...
                        End Try
                    End If

                    ' Uncheck all stops
                    Me.gvHistory.ClearSelection()

                    '*** In this sub, UPDOWN-button are set invi/visi depending on the content of the grid in relation
                    '*** to the visible rows.
                    ShouldUpDownButtonsShowStopGroup()

                    '*** Mark selected and focused rows in green.
                    Me.gvHistory.Appearance.SelectedRow.BackColor = Color.Green
                    ' Selected rows, the focused row and the focused cell all use the same green,
                    ' so a focused but unmarked row looks the same as a marked one.
                    Me.gvHistory.Appearance.FocusedRow.BackColor = Color.Green
                    Me.gvHistory.Appearance.FocusedCell.BackColor = Color.Green

                End If
            Else
                ' This message is thrown only to reach the logging catch below.
                Throw New Exception("No data in the dataset dsStopReason")
            End If
        Catch ex As Exception
            logg("Exception occured in ucStopReason - bgwDownloadStopReasons_RunWorkerCompleted, message: " & ex.Message)
        End Try

    End Sub

End Class
