' Handles a set of operator actions on frmetouch: opening a detail graph for one of four
' process-value charts, opening the counter and live-data windows, starting the software-update
' worker from a timer, and routing external text input. The chart click first reads graph filter
' settings from the fensavo service, then fetches analysis data for the clicked chart and shows it
' modally in a frmReports_graph. Repeat actions are guarded: bolCounter_form_showing blocks a
' second counter window until counter_form_showing_state clears it, and a visible live-data window
' is reused. tmrExternal_data keeps focus on txtExternal_input on certain tabs, and its
' TextChanged handler sends each line-terminated entry to evaluate_input_expression.
Imports System.Windows.Forms
Imports dratenex.fensavo_service
Imports DevExpress
Imports System.IO.Ports
Imports System.Text

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Tab name captured on the UI thread in tmrSoftware_update_Tick just before bgwSoftware_update
    ''' starts, so it reflects the tab selected at that tick.
    ''' </summary>
    Private strSoftware_update_tabpage_name As String
    ''' <summary>
    ''' True from the moment a counter window is shown; tsbtnMachine_counter_Click does nothing
    ''' while it is set, so it must be reset through counter_form_showing_state.
    ''' </summary>
    Private bolCounter_form_showing As Boolean
    Private bolSF68_select_ok As Boolean

    ''' <summary>
    ''' Passed as the sender to Overview_Click; if it was never assigned, Nothing is passed.
    ''' </summary>
    Private ctrlSf68 As Control


    Private Sub chProcess_values_chart_Click(sender As Object, e As EventArgs) Handles chProcess_values_chart_1.Click, chProcess_values_chart_2.Click, chProcess_values_chart_3.Click, chProcess_values_chart_4.Click
        Dim frmReports As frmReports_graph = Nothing
        Try
            frmReports = New frmReports_graph
            Dim ds_temp As New DataSet
            ' Each legend array has two slots: index 0 holds the column id (fieldname) and index 1
            ' the filter value for one graph.
            Dim legend(1), legend1(1), legend2(1), legend3(1) As String
            ' Slots 0 to 3 receive the measured-value counts for graphs 1 to 4; any graph with no
            ' matching row keeps 0.
            Dim detected_values(5) As Integer
            Dim arrCounter = 0
            ds_temp = objws.fensavo_get_multitable_process_values(StrCompany_id, StrCompany_key, strMachine_id)
            If ds_is_valid(ds_temp) Then
                ' Every row is checked against all eight table names, so if a name appears twice
                ' the later row wins; if the dataset is invalid, the legends stay Nothing and the
                ' counts stay 0 and are still passed on below.
                While arrCounter < ds_temp.Tables(0).Rows.Count
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph1_" & strMachine_id Then
                        legend(1) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET FILTER
                        legend(0) = ds_temp.Tables(0).Rows.Item(arrCounter)("fieldname") ' COLUMN ID FOR THE SELECTED GRAPH FILTER
                    End If
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph1_measured_values_" & strMachine_id Then
                        detected_values(0) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET AMOOUNT OF VALUES DETECTED IN THE DATABASE, NEEDED FOR SCALING OF THE GRAPH
                    End If
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph2_" & strMachine_id Then
                        legend1(1) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET FILTER
                        legend1(0) = ds_temp.Tables(0).Rows.Item(arrCounter)("fieldname") ' COLUMN ID FOR THE SELECTED GRAPH FILTER
                    End If
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph2_measured_values_" & strMachine_id Then
                        detected_values(1) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET AMOOUNT OF VALUES DETECTED IN THE DATABASE, NEEDED FOR SCALING OF THE GRAPH
                    End If
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph3_" & strMachine_id Then
                        legend2(1) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET FILTER
                        legend2(0) = ds_temp.Tables(0).Rows.Item(arrCounter)("fieldname") ' COLUMN ID FOR THE SELECTED GRAPH FILTER
                    End If
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph3_measured_values_" & strMachine_id Then
                        detected_values(2) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET AMOOUNT OF VALUES DETECTED IN THE DATABASE, NEEDED FOR SCALING OF THE GRAPH
                    End If
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph4_" & strMachine_id Then
                        legend3(1) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET FILTER
                        legend3(0) = ds_temp.Tables(0).Rows.Item(arrCounter)("fieldname") ' COLUMN ID FOR THE SELECTED GRAPH FILTER
                    End If
                    If ds_temp.Tables(0).Rows.Item(arrCounter)("tableName") = "Graph4_measured_values_" & strMachine_id Then
                        detected_values(3) = ds_temp.Tables(0).Rows.Item(arrCounter)("value") ' GET AMOOUNT OF VALUES DETECTED IN THE DATABASE, NEEDED FOR SCALING OF THE GRAPH
                    End If
                    arrCounter += 1
                End While
            End If

            ' Late-bound on sender; a sender whose name matches no case still gets the empty
            ' report dialog shown.
            Select Case sender.name
                Case "chProcess_values_chart_1"
                    ' The column id chosen for graph 1 and its measured-value count select and
                    ' size the analysis data requested for card r_cardno(1).
                    ds_temp = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), legend(0), detected_values(0))
                    ' The report chart takes the clicked chart's name only for the two calls that
                    ' follow and is renamed back to "chReports" before the dialog opens.
                    frmReports.chReports.Name = "chProcess_values_chart_1"
                    Call eTouch_update_process_values_running_order_cadas(frmReports.chReports, ds_temp, legend, "", True)
                    Call eTouch_process_values_analysis(frmReports.chReports)
                Case "chProcess_values_chart_2"
                    ds_temp = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), legend1(0), detected_values(1))
                    frmReports.chReports.Name = "chProcess_values_chart_2"
                    Call eTouch_update_process_values_running_order_cadas(frmReports.chReports, ds_temp, legend1, "", True)
                    Call eTouch_process_values_analysis(frmReports.chReports)
                Case "chProcess_values_chart_3"
                    ds_temp = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), legend2(0), detected_values(2))
                    frmReports.chReports.Name = "chProcess_values_chart_3"
                    Call eTouch_update_process_values_running_order_cadas(frmReports.chReports, ds_temp, legend2, "", True)
                    Call eTouch_process_values_analysis(frmReports.chReports)
                Case "chProcess_values_chart_4"
                    ds_temp = objws.fensavo_running_order_cadas_analysis_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), legend3(0), detected_values(3))
                    frmReports.chReports.Name = "chProcess_values_chart_4"
                    Call eTouch_update_process_values_running_order_cadas(frmReports.chReports, ds_temp, legend3, "", True)
                    Call eTouch_process_values_analysis(frmReports.chReports)
            End Select

            frmReports.chReports.Name = "chReports"

            frmReports.lblReports_graph.Text = tlFensavo.Tl(1659)
            frmReports.strCalling_app = "etouch"
            frmReports.strDirect_display = True
            ' ShowDialog blocks until the user closes the report, so disposal happens only
            ' afterwards.
            frmReports.ShowDialog()
            frmReports.Dispose()
        Catch ex As Exception
            logg("Errors occurred in chProcess_values_chart_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Disposal here also covers the case where an exception was thrown before the dialog
            ' was shown.
            If frmReports IsNot Nothing Then
                frmReports.Dispose()
            End If
        End Try
    End Sub
    Private Sub chProcess_values_chart_1_Load(sender As Object, e As EventArgs) Handles chProcess_values_chart_1.Load

    End Sub
    Private Sub tsbtnMachine_counter_Click(sender As Object, e As EventArgs) Handles tsbtnMachine_counter.Click
        If Not bolCounter_form_showing Then
            Dim frmCounters As New frmCounters
            Try
                ' When no machine is selected, the new form is created but never shown, and the
                ' flag stays False so the button keeps working.
                If strMachine_id <> "" Then
                    frmCounters.machine_id = strMachine_id
                    frmCounters.Show()
                    bolCounter_form_showing = True
                Else
                    MsgBox("Ingen maskin vald?", MsgBoxStyle.Critical, "Fensavo - eTouch")
                End If

            Catch ex As Exception
                logg("Errors occurred in tsbtnMachine_counter_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Called from outside this handler to reopen the counter button: passing False lets
    ''' tsbtnMachine_counter_Click open a new counter window.
    ''' </summary>
    Public Sub counter_form_showing_state(bolValue As Boolean)
        bolCounter_form_showing = bolValue
    End Sub

    Private Sub tmrSoftware_update_Tick(sender As Object, e As EventArgs) Handles tmrSoftware_update.Tick
        logg("ENTERED tmrSoftware_update_tick exited prematurely ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        ' Nothing runs until bolApp_started is set, so ticks during startup are only logged.
        If bolApp_started = False Then
            logg("tmrSoftware_update_tick exited prematurely due to bolApp_started = False.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Exit Sub
        End If
        Try
            strSoftware_update_tabpage_name = tabeTouch.SelectedTab.Name
            ' RunWorkerAsync throws when the worker is already running, so a tick that overlaps a
            ' running update is skipped and logged rather than queued.
            If Not bgwSoftware_update.IsBusy = True Then
                logg("tmrSoftware_update_tick : Running bgwSoftware_update ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                bgwSoftware_update.RunWorkerAsync()
            Else
                logg("tmrSoftware_update_tick exited prematurely due to bgwSoftware_update.IsBusy = True.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrSoftware_update_Tick, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        logg("EXITED tmrSoftware_update_tick exited prematurely ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Sub


    Private Sub tabpProcess_values_Click(sender As Object, e As EventArgs) Handles tabpProcess_values.Click

    End Sub

    Private Sub btnOverview_select_machine_Click(sender As Object, e As EventArgs) Handles btnOverview_select_machine.Click
        Try
            ' The flag is set before Overview_Click runs so that handler sees it as True during
            ' this call.
            bolSF68_select_ok = True
            Call Overview_Click(ctrlSf68, Nothing)
        Catch ex As Exception
            logg("Errors occurred in btnOverview_select_machine_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub other_menu_Click(sender As Object, e As EventArgs) Handles other_menu.Click

    End Sub
    ''' <summary>
    ''' Declared WithEvents so that whatever instance is assigned here has its return_to_owner event
    ''' routed to livedata_return_to_owner; assigning a new window rewires the handler.
    ''' </summary>
    Friend WithEvents frmLive_data As frmLivedata
    Private Sub tsbtnShow_live_process_data_Click(sender As Object, e As EventArgs) Handles tsbtnShow_live_process_data.Click

        Try
            ' A window that exists but is hidden, or has been closed, is replaced by a new
            ' instance below instead of being reused.
            If Not frmLive_data Is Nothing Then
                If frmLive_data.Visible = True Then
                    frmLive_data.BringToFront()
                    Exit Sub
                End If
            End If

            frmLive_data = New frmLivedata(StrCompany_id, StrCompany_key, strMachine_id, False, True, Nothing, "", True)
            frmLive_data.WindowState = FormWindowState.Maximized
            frmLive_data.Show()
            frmLive_data.BringToFront()
        Catch ex As Exception
            logg("Errors occurred in tsbtnShow_live_process_data_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Raised by the live-data window; brings this form back above it.
    ''' </summary>
    Private Sub livedata_return_to_owner() Handles frmLive_data.return_to_owner
        Me.BringToFront()
    End Sub

    Private Sub statistics_menu_show_selected_processdata_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub tmrExternal_data_Tick(sender As Object, e As EventArgs) Handles tmrExternal_data.Tick
        Try
            ' Focus is forced only on the order tab while the SF67 form is closed, or on the
            ' planned-orders tab while special function 214 is "active"; on other tabs the timer
            ' leaves focus alone. A missing selected tab raises an exception that is only logged.
            If tabeTouch.SelectedTab.Name = "tabpOrder" And Not bolSF67_form_is_showing Then
                If txtExternal_input.Focused = False Then
                    txtExternal_input.Focus()
                End If
            End If
            If tabeTouch.SelectedTab.Name = "tabpSF99_planned_orders" And special_function214_status = "active" Then
                If txtExternal_input.Focused = False Then
                    txtExternal_input.Focus()
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrExternal_data_Tick, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub txtExternal_input_TextChanged(sender As Object, e As EventArgs) Handles txtExternal_input.TextChanged
        Dim strprogress As String = ""
        Try
            If Len(txtExternal_input.Text) > 0 Then
                ' StrReverse(...).Substring(0, 1) yields the last character, so the log shows the
                ' code of the most recently received key, such as 13 or 10.
                logg("txtExternal_input_TextChanged : " & txtExternal_input.Text & ", last character received ASCII " & Asc(StrReverse(txtExternal_input.Text).Substring(0, 1)), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            strprogress = "1"
            ' Entries of fewer than three characters are never evaluated here, even when
            ' terminated.
            If Len(txtExternal_input.Text) > 2 Then
                strprogress = "2"
                ' Either line ending triggers evaluation with the full text, terminator included.
                ' Example: "AB" followed by CR gives "AB" & CR, length 3, which is evaluated; "A"
                ' then CR is only length 2 and waits, then an LF makes "A" & CR & LF, length 3,
                ' which is evaluated.
                If (Asc(StrReverse(txtExternal_input.Text).Substring(0, 1)) = 10) Or (Asc(StrReverse(txtExternal_input.Text).Substring(0, 1)) = 13) Then
                    strprogress = "3"
                    Call evaluate_input_expression(txtExternal_input.Text)

                    strprogress = "4"
                    ' Clearing the text raises TextChanged again; with empty text that nested call
                    ' passes neither length check and leaves nothing to do.
                    txtExternal_input.Text = ""
                    strprogress = "5"
                End If
                strprogress = "6"
            End If
            strprogress = "7"
        Catch ex As Exception
            ' strprogress records the last step reached, so the log shows whether the failure came
            ' before, during or after evaluate_input_expression.
            logg("Errors occurred in txtExternal_input_TextChanged, message : " + ex.Message & ", progress : [" & strprogress & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' A trailing LF is always cleared here, also when the entry was too short to evaluate
            ' or evaluation threw; a short entry ending in CR is kept and grows with the next
            ' character.
            If Len(txtExternal_input.Text) > 0 Then
                If Asc(StrReverse(txtExternal_input.Text).Substring(0, 1)) = 10 Then
                    txtExternal_input.Text = ""
                End If
            End If
        End Try


    End Sub


End Class
