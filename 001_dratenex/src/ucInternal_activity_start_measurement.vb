''' <summary>
''' Runs the measurement step of an internal activity and reports its result to the hosting form
''' through events. The start button posts a startMeasurement event for record_no. A timer then
''' keeps launching a background worker that fetches newer events and moves CurrentState from
''' StartMeasurement to MeasurementStarted to MeasurementCompleted, or to MeasurementAborted. When
''' the worker ends in either final state, the timer stops, the buttons reset and the host gets
''' ClearPressed, InputPressed with "1" or "0", and MeasurementCompleted or MeasurementAborted. The
''' abort button posts a measurementAborted event and returns to Idle under state_lock, which the
''' poll also takes. A separate manual path writes values typed into a dialog into the rows of
''' Current_checklist.
''' </summary>
Public Class ucInternal_activity_start_measurement
    Event ExitPressed()
    Event UpPressed()
    Event DownPressed()
    Event DetailedInformationPressed()
    Event MeasurementCompleted()
    Event MeasurementAborted()
    Event ClearPressed()
    Event InputPressed(ByVal input As String)
    Event ReloadInternalActivity()

    ''' <summary>
    ''' Sent with every created event and compared with each polled event's record_link, so events
    ''' for other records never change the state.
    ''' </summary>
    Public record_no As Integer
    ''' <summary>
    ''' Record number of the newest polled event. While it is -1 the request is sent without a
    ''' record_no value. It is reset to -1 on a successful start or abort.
    ''' </summary>
    Dim last_received_event As Integer = -1
    ''' <summary>
    ''' Guards the poll's check-and-set of CurrentState and last_received_event against an abort.
    ''' </summary>
    Private ReadOnly state_lock As New Object()

    ''' <summary>
    ''' Shared between the UI thread (buttons, RunWorkerCompleted) and the worker thread (DoWork).
    ''' </summary>
    Dim CurrentState As State = state.Idle
    Public Current_checklist As DataSet
    Public Employee As String


    Private Enum State
        Idle = 0
        StartMeasurement = 1
        MeasurementStarted = 2
        MeasurementCompleted = 3
        MeasurementAborted = 4
    End Enum
    ''' <summary>
    ''' The manual button shows only when real_or_test(StrCompany_id) returns "5072" or the raw
    ''' StrCompany_id is "1001". In every other case it keeps its designer visibility.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If real_or_test(StrCompany_id) = "5072" Or StrCompany_id = "1001" Then btnManual_measurement.Visible = True

    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        RaiseEvent UpPressed()
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        RaiseEvent DownPressed()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        RaiseEvent ExitPressed()
    End Sub

    Private Sub btnDisplay_details_Click(sender As Object, e As EventArgs) Handles btnDisplay_details.Click

        RaiseEvent DetailedInformationPressed()
    End Sub


    Private Sub ucInternal_activities_yes_no_pad_Load(sender As Object, e As EventArgs) Handles Me.Load
        translate_form()
    End Sub

    Private Sub translate_form()
        btnPerformMeasurement.Text = tlFensavo.Tl(KeysFensavo.Start_measurement)
        btnExit.Text = tlFensavo.Tl(428)
        btnDisplay_details.Text = tlFensavo.Tl(4163)
        btnAbortMeasurement.Text = tlFensavo.Tl(KeysFensavo.Abort_measurement)
        ' This caption is a fixed string and is not looked up through tlFensavo like the others.
        btnManual_measurement.Text = "Manuell mätning"
    End Sub

    Private Sub btnPerformMeasurement_Click(sender As Object, e As EventArgs) Handles btnPerformMeasurement.Click
        Dim succeeded As Boolean = False
        ' Clicks in any state other than Idle do nothing, so a running measurement cannot be
        ' started twice.
        If CurrentState = State.Idle Then
            btnPerformMeasurement.Enabled = False
            btnAbortMeasurement.Enabled = True

            Try
                Dim json As New GenericJsonDictionary()
                json.Add("record_no", Me.record_no)
                succeeded = objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), json.ToJson(), "N", record_no, "", "startMeasurement")
            Catch ex As Exception
                logg("Exception in btnPerofmrMeasusurment_Click, message: " + ex.Message)
                ' A thrown exception counts the same as a false return: the buttons and state roll
                ' back, and the timer never starts.
                succeeded = False
            End Try

            If succeeded = True Then
                ' The first poll after a start is therefore sent without a record_no value.
                last_received_event = -1
                tmrCheckMeasurementCompleted.Enabled = True

                CurrentState = state.StartMeasurement
            Else
                btnPerformMeasurement.Enabled = True
                btnAbortMeasurement.Enabled = False
                CurrentState = state.Idle
            End If
        End If
    End Sub

    Private Sub tmrCheckMeasurementCompleted_Tick(sender As Object, e As EventArgs) Handles tmrCheckMeasurementCompleted.Tick

        Try
            ' A tick is skipped while the previous poll is still running, so at most one request
            ' is in flight at a time.
            If Not bgwCheckMeasurementCompleted.IsBusy Then
                bgwCheckMeasurementCompleted.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in tmrCheckMeassurementCompleted_Tick, message: " + ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Each row overwrites last_received_event, so after the loop it
    ''' holds the record_no of the last row. For example, rows 40, 41 and 42 make the next request
    ''' send 42.
    ''' </summary>
    Private Sub bgwCheckMeasurementCompleted_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCheckMeasurementCompleted.DoWork

        Try

            Dim request As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_events)
            If last_received_event <> -1 Then request.AddValue("record_no", last_received_event)
            Dim check_ret As FensavoReturnData = request.Execute

            If check_ret.ValidReturnData Then
                Dim ds As DataSet = check_ret.GetReturnValue
                SyncLock state_lock
                ' An abort while the request ran has already reset the state; its rows are dropped.
                If CurrentState <> State.Idle Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim event_type As String = IIf(IsDBNull(dr("event_type")), "", dr("event_type"))
                    Dim linked_to_record_no As Integer = IIf(IsDBNull(dr("record_link")), -1, dr("record_link"))
                    Dim record_no As Integer = dr("record_no")
                    last_received_event = record_no
                    ' Rows are applied in order, so one batch can go all the way. For example,
                    ' [measurementStarted, measurementCompleted] for this record moves
                    ' StartMeasurement to MeasurementStarted and then to MeasurementCompleted in a
                    ' single poll. A measurementCompleted that arrives while the state is still
                    ' StartMeasurement is ignored.
                    If (event_type = "measurementStarted") Then
                        If (linked_to_record_no = Me.record_no) Then
                            If (CurrentState = State.StartMeasurement) Then
                                CurrentState = State.MeasurementStarted
                            End If
                        End If
                    End If

                    If (event_type = "measurementCompleted") Then
                        If (linked_to_record_no = Me.record_no) Then
                            If (CurrentState = State.MeasurementStarted) Then
                                CurrentState = State.MeasurementCompleted
                            End If
                        End If
                    End If
                    If (event_type = "measurementAborted") Then
                        If (linked_to_record_no = Me.record_no) Then
                            ' An abort counts from either active state. Once the state is
                            ' MeasurementCompleted, an abort event leaves it unchanged.
                            If (CurrentState = State.MeasurementStarted) Or (CurrentState = State.StartMeasurement) Then
                                CurrentState = State.MeasurementAborted
                            End If
                        End If
                    End If
                Next
                End If
                End SyncLock
            End If
        Catch ex As Exception
            ' Failures are only logged. The timer keeps running, so the next tick tries again.
            logg("Exception in bgwCheckMeasurementCompleted_DoWork, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs back on the UI thread. Only the two final states act; in any other state the timer
    ''' keeps polling.
    ''' </summary>
    Private Sub bgwCheckMeasurementCompleted_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCheckMeasurementCompleted.RunWorkerCompleted
        If CurrentState = State.MeasurementCompleted Then
            tmrCheckMeasurementCompleted.Enabled = False
            btnPerformMeasurement.Enabled = True
            btnAbortMeasurement.Enabled = False
            MeasurementFinished()
        ElseIf (CurrentState = State.MeasurementAborted) Then
            tmrCheckMeasurementCompleted.Enabled = False
            btnPerformMeasurement.Enabled = True
            btnAbortMeasurement.Enabled = False
            MeasurementCancelled()
        End If

    End Sub

    Private Sub MeasurementFinished()
        ' The state goes to Idle before any event is raised, so a handler can start a new
        ' measurement right away.
        CurrentState = state.Idle

        ' In this branch success is reported at once, with no dialog. Otherwise the
        ' frmOgp_measurement dialog's Success decides between "1" and "0", and only success also
        ' raises ReloadInternalActivity.
        If real_or_test(StrCompany_id) = "5072" Then
            RaiseEvent ClearPressed()
            RaiseEvent InputPressed("1")
            RaiseEvent MeasurementCompleted()
        Else
            Dim frmMeasurement As New frmOgp_measurement(record_no)
            frmMeasurement.employee = employee
            frmMeasurement.ShowDialog()
            logg("ucInternal_activity_start_measurement - MeasurementFinished, frmMeasurement.Success = " & frmMeasurement.Success)
            If frmMeasurement.Success Then
                RaiseEvent ClearPressed()
                RaiseEvent InputPressed("1")
                RaiseEvent MeasurementCompleted()
                RaiseEvent ReloadInternalActivity
            Else
                RaiseEvent ClearPressed()
                RaiseEvent InputPressed("0")
                RaiseEvent MeasurementCompleted()
            End If
        End If

    End Sub

    Private Sub MeasurementCancelled()
        ' An abort reported by the server always reaches the host as input "0", followed by
        ' MeasurementAborted.
        CurrentState = state.Idle
        RaiseEvent ClearPressed()
        RaiseEvent InputPressed("0")
        RaiseEvent MeasurementAborted()

    End Sub


    Private Sub btnAbortMeasurement_Click(sender As Object, e As EventArgs) Handles btnAbortMeasurement.Click
        ' Acts only while a measurement is requested or running. The buttons go back to their idle
        ' setting before the service call.
        If (CurrentState = STate.MeasurementStarted) Or (CurrentState = state.StartMeasurement) Then
            Dim succeeded As Boolean = False
            btnPerformMeasurement.Enabled = True
            btnAbortMeasurement.Enabled = False

            Try
                Dim json As New GenericJsonDictionary()
                json.Add("record_no", Me.record_no)
                succeeded = objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), json.ToJson(), "N", record_no, "", "measurementAborted")
            Catch ex As Exception
                logg("Exception in btnPerofmrMeasusurment_Click, message: " + ex.Message)
                succeeded = False
            End Try

            ' Held under state_lock so that a poll already in DoWork sees Idle and drops its rows.
            ' Either outcome ends in Idle. Only on success is the timer stopped; after a failure
            ' each further poll discards its rows because the state is Idle.
            SyncLock state_lock
            If succeeded = True Then
                last_received_event = -1
                tmrCheckMeasurementCompleted.Enabled = False

                CurrentState = state.Idle
            Else
                btnPerformMeasurement.Enabled = True
                btnAbortMeasurement.Enabled = False
                CurrentState = state.Idle
            End If
            End SyncLock

        End If

    End Sub

    ''' <summary>
    ''' Independent of CurrentState and the timer. Each checklist row whose question_note is a key
    ''' of the entered values gets one update call. When the dialog reports MeasurementOk, the host
    ''' is then sent input "1", whatever the individual calls returned.
    ''' </summary>
    Private Sub btnManual_measurement_Click(sender As Object, e As EventArgs) Handles btnManual_measurement.Click
        Try
            ' Without a valid checklist, a message box is shown and nothing is raised.
            If Not ds_is_valid(Current_checklist) Then
                MsgBox("Unable to perform manual measurement. No checklist found.") : Exit Sub
            End If

            Dim manual_input_form As New frmInternal_activity_manual_measurement_input()
            manual_input_form.ShowDialog(Me)
            If (manual_input_form.MeasurementOk) Then
                Dim manual_measurement_values As Dictionary(Of String, String) = manual_input_form.MeasurementValues
                If Not manual_measurement_values.ContainsKey("min_inner_diameter") Then
                    ' Missing diameter keys are filled with 0, which is stored as the string "0",
                    ' so rows asking for them still get a value.
                    manual_measurement_values.Add("min_inner_diameter", 0)
                End If
                If Not manual_measurement_values.ContainsKey("max_inner_diameter") Then
                    manual_measurement_values.Add("max_inner_diameter", 0)
                End If
                For Each dr As DataRow In Current_checklist.Tables(0).Rows
                    Dim question_note As String = IIf(IsDBNull(dr("question_note")), "", dr("question_note"))
                    Dim record_no As Integer = dr("record_no")
                    logg("ucInternal_activity_start_measurement - btnManual_measurement, question_note " & question_note)
                    ' Rows with an empty or null note are skipped, as are notes that have no
                    ' entered value.
                    If Not String.IsNullOrEmpty(question_note) Then
                        If manual_measurement_values.ContainsKey(question_note) Then
                            logg("ucInternal_activity_start_measurement - btnManual_measurement, has manual value: " & manual_measurement_values(question_note))
                            Dim change_json As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_checklist)
                            Dim change_ret As New FensavoReturnData
                            change_json.AddValue("record_no", record_no)
                            change_json.AddValue("entered_value", manual_measurement_values(question_note))
                            change_json.AddValue("who", Employee)
                            change_json.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                            ' Every updated row is sent with status 1, the current employee and
                            ' the current time in yyyy-MM-dd HH:mm:ss.
                            change_json.AddValue("status", 1)
                            change_ret = change_json.Execute
                            ' A non-zero call_code is only logged, and the loop goes on to the
                            ' next row.
                            If change_ret.call_code <> 0 Then
                                logg("ucInternal_activity_start_measurement.btnManual_measurement_Click : Error(s) occurred trying to call fensavo_update_internal_activity_action_list_checklist, message : " + change_ret.call_message)
                            End If
                        End If
                    End If
                Next
                RaiseEvent ClearPressed()
                RaiseEvent InputPressed("1")
                RaiseEvent MeasurementCompleted()
            End If

        Catch ex As Exception
            ' Any exception ends the method here, so none of the completion events are raised.
            logg("Exception in ucIntenal_activity_start_measurement - btnManual_measurement_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
