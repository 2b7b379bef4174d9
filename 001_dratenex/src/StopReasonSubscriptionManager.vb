' Polls per-machine stop-reason totals and reports changes to subscribers, each subscription being
' a record number tied to a machine id and a stop-reason column. Callers queue additions and
' removals under a lock. A 3-second timer starts a BackgroundWorker run that merges those queues,
' rebuilds a pivoted stop-reason table at most every 120 seconds, and compares each subscription's
' cell with its last reported value. Changes are collected in a list during the background run and
' raised as ProcessValueChange afterwards in RunWorkerCompleted, which also re-arms the timer.
' Polling begins only after StartManager; StopManager stops the timer and requests cancellation.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports dratenex.clsData

Public Class StopReasonSubscriptionManager
    ''' <summary>
    ''' One subscription per record number: the machine row and stop-reason column to read from the
    ''' pivot table, how to convert the cell, and the last value reported for it.
    ''' </summary>
    Private Class StopReasonSubscription
        Public Record_no As Integer
        Public Value As Object
        Public RequestedDataType As String
        Public ConnectionString As String
        Public Machine_id As String
        Public StopReason As String
        ''' <summary>
        ''' Makes the first read always count as a change, so every new subscription gets one
        ''' initial ProcessValueChange, even when the value is Nothing.
        ''' </summary>
        Public FirstTime As Boolean = True

        Public Sub New(Record_no As Integer, Machine_id As String, StopReason As String, Optional RequestedDataType As String = "default")
            Me.Record_no = Record_no
            Me.Value = Nothing
            Me.RequestedDataType = RequestedDataType
            Me.ConnectionString = ConnectionString
            Me.Machine_id = Machine_id
            Me.StopReason = StopReason
        End Sub

        ''' <summary>
        ''' Two subscriptions are equal when their record numbers match, whatever machine or stop
        ''' reason they hold.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf (obj) Is StopReasonSubscription Then
                Return CType(obj, StopReasonSubscription).Record_no = Me.Record_no
            Else
                Return MyBase.Equals(obj)
            End If

        End Function

    End Class

    ''' <summary>
    ''' Raised from RunWorkerCompleted, once per queued change, after the background run has
    ''' finished.
    ''' </summary>
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    ''' <summary>
    ''' Raised both from the caller's thread and from inside DoWork, so handlers may run on the
    ''' background thread.
    ''' </summary>
    Public Event LoggValue(ByVal loggText As String)
    ''' <summary>
    ''' Active subscriptions. After construction the shown code changes this list only inside
    ''' DoWork, after the queued changes are merged.
    ''' </summary>
    Private lstSubscriptions As List(Of StopReasonSubscription)
    ''' <summary>
    ''' Queue of subscriptions waiting to be merged. It is guarded, together with the removal queue,
    ''' by locking lstPendingRemovalSubscriptions.
    ''' </summary>
    Private lstNewSubscriptions As List(Of StopReasonSubscription)
    Private lstPendingRemovalSubscriptions As List(Of Integer)
    ''' <summary>
    ''' Filled by GetSubscriptionValue during DoWork and emptied in RunWorkerCompleted once the
    ''' events are raised.
    ''' </summary>
    Private lstValuesChanged As List(Of ProcessValueChangeEventArgs)
    Private bgwSubscriber As BackgroundWorker
    Private tmrSubscriber As Timer
    Private dmDataManager As clsDataManager
    ''' <summary>
    ''' Cached pivot table with one row per machine and one numeric column per stop code. It is
    ''' Nothing until the first successful refresh and after a failed one.
    ''' </summary>
    Private dtStopReasons As DataTable
    ''' <summary>
    ''' Time of the last table refresh. The constructor sets it 120 seconds in the past, so the
    ''' first run that has subscriptions refreshes at once.
    ''' </summary>
    Private SynchronizationTime As Date
    ''' <summary>
    ''' Read in RunWorkerCompleted to decide whether to re-arm the timer, so StopManager also ends
    ''' the cycle for a run still in progress.
    ''' </summary>
    Private bManagerStarted As Boolean = False


    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return lstSubscriptions.Count
        End Get
    End Property

    ''' <summary>
    ''' Only true while a run is executing. In the 3-second gaps between runs it is false even
    ''' though the manager is started.
    ''' </summary>
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property

    Sub New(ByVal dmDataManager As clsDataManager)
        lstSubscriptions = New List(Of StopReasonSubscription)
        lstNewSubscriptions = New List(Of StopReasonSubscription)
        lstPendingRemovalSubscriptions = New List(Of Integer)
        lstValuesChanged = New List(Of ProcessValueChangeEventArgs)
        bgwSubscriber = New BackgroundWorker
        tmrSubscriber = New Timer
        Me.dmDataManager = dmDataManager

        bgwSubscriber.WorkerSupportsCancellation = True
        ' Interval is in milliseconds, so the gap between the end of one run and the start of the
        ' next is 3 seconds.
        tmrSubscriber.Interval = 3000
        SynchronizationTime = Now.AddSeconds(-120)

        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' Starts a run immediately instead of waiting for the first tick. Enabling the timer while
    ''' that run is busy does no harm, because the tick skips a busy worker and the completion
    ''' handler re-arms the timer.
    ''' </summary>
    Public Sub StartManager()
        bManagerStarted = True
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub

    ''' <summary>
    ''' CancelAsync only sets CancellationPending. DoWork checks it once, before reading values, so
    ''' a table refresh already in progress still finishes.
    ''' </summary>
    Public Sub StopManager()
        bManagerStarted = False
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy = True Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    Private Sub StartSubscriber()
        Try
            ' RunWorkerAsync throws on a busy worker, so a run is started only when none is
            ' active.
            If bgwSubscriber.IsBusy <> True Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StopReasonSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Throws on a record number of zero or less, or on an empty machine id or stop reason. The
    ''' requested type is matched without regard to case in GetData.
    ''' </summary>
    Public Sub SubscribeValue(Record_no As Integer, Machine_id As String, StopReason As String, Requested_data_type As String)
        If Record_no <= 0 Or String.IsNullOrEmpty(Machine_id) Or String.IsNullOrEmpty(StopReason) Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with machine_id: " & Machine_id & " on StopReason: " & StopReason)
        End If

        SyncLock lstPendingRemovalSubscriptions
        lstNewSubscriptions.Add(New StopReasonSubscription(Record_no, Machine_id, StopReason, Requested_data_type))
        ' Queuing a removal for the same record number makes this a replace. DoWork processes
        ' removals before additions, so an existing subscription with this number is dropped and
        ' the new one takes its place.
        lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock

    End Sub

    Public Sub RemoveSubscription(Record_no As Integer)
        ' Takes the same lock as SubscribeValue and DoWork. The removal only applies to
        ' subscriptions already merged into lstSubscriptions. An entry still waiting in
        ' lstNewSubscriptions is added afterwards in the same run.
        SyncLock lstPendingRemovalSubscriptions
        lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It merges the queued removals and additions under the lock,
    ''' refreshes the cached table when it is due, then reads every subscription. Any exception is
    ''' logged and the run simply ends, so the completion handler still re-arms the timer.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            'first check if there is any pending removal of subscription. If yes remove them
            SyncLock lstPendingRemovalSubscriptions
            If lstPendingRemovalSubscriptions.Count > 0 Then
                For i = 0 To lstPendingRemovalSubscriptions.Count - 1
                    For j = 0 To lstSubscriptions.Count - 1
                        If lstSubscriptions(j).Record_no = lstPendingRemovalSubscriptions(i) Then
                            lstSubscriptions.RemoveAt(j)
                            ' Leaving the inner loop right after RemoveAt is required. The loop
                            ' bound was fixed at the start, so carrying on after shifting the list
                            ' would index past its end. Only the first match is removed for each
                            ' queued number.
                            Exit For
                        End If
                    Next
                Next
            End If
            lstPendingRemovalSubscriptions.Clear()

            ' Additions come after removals so that a re-subscription, which queues both, survives
            ' the merge.
            If lstNewSubscriptions.Count > 0 Then
                For i = 0 To lstNewSubscriptions.Count - 1
                    lstSubscriptions.Add(lstNewSubscriptions(i))
                Next
            End If
            lstNewSubscriptions.Clear()
            End SyncLock

            ' The table is rebuilt at most every 120 seconds, while values are compared every run
            ' against the cached copy. If the refresh fails, the table becomes Nothing and stays
            ' so until the next attempt 120 seconds later.
            If SubscriptionCount > 0 AndAlso SynchronizationTime.AddSeconds(120) <= Now Then
                dtStopReasons = GetStopReasonTable()
                SynchronizationTime = Now
            End If

            If Not dtStopReasons Is Nothing AndAlso SubscriptionCount > 0 AndAlso (Not bgwSubscriber.CancellationPending) Then

                ' lstSubscriptions is iterated without the lock. The queues are the only
                ' structures other threads touch.
                For Each subscription As StopReasonSubscription In lstSubscriptions
                    GetSubscriptionValue(subscription)
                Next

            End If

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StopReasonSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after DoWork has returned, so the change list is no longer being filled while it is
    ''' drained here.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            If lstValuesChanged.Count > 0 Then
                For Each item In lstValuesChanged
                    RaiseEvent ProcessValueChange(item)
                Next
                lstValuesChanged.Clear()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StopReasonSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' The tick handler turns the timer off, and it is only turned back on here, after a
            ' run has finished while the manager is started. The next run therefore starts 3
            ' seconds after the previous one ends, and runs never overlap.
            If bManagerStarted Then tmrSubscriber.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Turning the timer off before starting a run is what keeps ticks from piling up during a long
    ''' run. The completion handler turns it back on.
    ''' </summary>
    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub

    ''' <summary>
    ''' Rebuilds the pivot table. It loads the status view, collects the distinct machines that have
    ''' subscriptions, and asks objws to prepare a stop report for each such machine over its
    ''' current shift. It then downloads the combined result and pivots it with RearangeData. It
    ''' returns Nothing when there are no subscriptions, when the status or result data set fails
    ''' modShared.ds_is_valid, or on any exception, which is logged.
    ''' </summary>
    Private Function GetStopReasonTable() As DataTable
        Try
            If lstSubscriptions.Count = 0 Then Return Nothing

            Dim ds As DataSet
            ds = dmDataManager.loadSynchronusData(New clsDataDescriptor(enmDataType.StatusViewClient, 60))

            If modShared.ds_is_valid(ds) Then
                Dim dsCS As DataSet
                dsCS = dmDataManager.loadSynchronusData(New clsDataDescriptor(enmDataType.CompanySettings, False))
                Dim time_difference_from_server As Integer

                If ds_is_valid(dsCS) Then
                    time_difference_from_server = dsCS.Tables(0).Rows(0).Item("time_difference_from_server")
                End If

                ' Several subscriptions can share a machine, so each machine id is collected once.
                Dim lstUniqueMachines As New List(Of String)
                For Each var In lstSubscriptions
                    If Not lstUniqueMachines.Contains(var.Machine_id) Then
                        lstUniqueMachines.Add(var.Machine_id)
                    End If
                Next

                RaiseEvent LoggValue("Get stop reason table, nr of machines: " & lstUniqueMachines.Count)

                Dim lstMachinesUpdated As New List(Of String)

                ' Called once before the per-machine loop, with an empty machine id and identical
                ' start and end times. The second-to-last argument is 1 here, where the
                ' per-machine calls pass 0.
                objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, "", Now.ToString("yyyy-MM-dd HH:mm:ss"),
                                                            Now.ToString("yyyy-MM-dd HH:mm:ss"), "", "opc_connector", 1, 998, "", "", "", "", 0,
                                                            1, 0)


                For Each row As DataRow In ds.Tables(0).Rows
                    Dim strMachine_id As String = IIf(IsDBNull(row("machine_id")), "", row("machine_id"))
                    Dim strCurrentShiftStartTime As String = IIf(IsDBNull(row("current_shift_start_time")), "", row("current_shift_start_time"))

                    If strMachine_id <> "" And strCurrentShiftStartTime <> "" AndAlso lstUniqueMachines.Contains(strMachine_id) Then
                        ' A machine may appear in more than one status row. Only its first row
                        ' with a non-empty shift start triggers a report, and later rows are just
                        ' logged.
                        If Not lstMachinesUpdated.Contains(strMachine_id) Then
                            lstMachinesUpdated.Add(strMachine_id)
                            RaiseEvent LoggValue("Getting data for machine: " & strMachine_id & ", CurrentShiftStartTime: " & strCurrentShiftStartTime & ", now: " & Now.ToString("yyyy-MM-dd HH:mm:ss"))
                            objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, strMachine_id, strCurrentShiftStartTime,
                                                              Now.ToString("yyyy-MM-dd HH:mm:ss"), "", "opc_connector", 1, 998, "", "", "", "", 0,
                                                              0, 0)
                        Else
                            RaiseEvent LoggValue("Getting data for machine: " & strMachine_id & ", machine has already run")
                        End If
                    End If
                Next

                RaiseEvent LoggValue("Data downloaded: " & lstUniqueMachines.Count)

                Dim dsNew As DataSet
                ' Fetches the result after all report calls above have returned. Its rows hold
                ' machine_id, stop_reason and stop_time, which RearangeData reads.
                dsNew = objws.get_stop_reason_list_result(StrCompany_id, StrCompany_key, "normal", "", "opc_connector", "report_stopreason_list")

                If modShared.ds_is_valid(dsNew) Then
                    RaiseEvent LoggValue("Get stop reason table, nr of rows: " & dsNew.Tables(0).Rows.Count)
                    Dim newDs As DataSet = RearangeData(dsNew)
                    RaiseEvent LoggValue("Get stop reason table, new ds nr of rows: " & newDs.Tables(0).Rows.Count)

                    Return newDs.Tables(0)
                End If

            End If

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StopReasonSubscriptionManager - GetStatusView, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Pivots the result rows into one row per machine. It sums stop_time per machine and stop
    ''' reason, then writes one Double column per distinct trimmed stop code from the StopReason
    ''' data set. Example: rows (M1, A, 0.5) and (M1, A, 0.25) give M1 a column A value of
    ''' Round(0.75 * 60) = 45. A code with no rows for a machine gets 0.
    ''' </summary>
    Function RearangeData(originalDs As DataSet) As DataSet
        RaiseEvent LoggValue("RearangeData, started")
        Dim dicMachine As New Dictionary(Of String, Dictionary(Of String, Double))

        For Each dr As DataRow In originalDs.Tables(0).Rows
            Dim machineId As String = IIf(IsDBNull(dr("machine_id")), "", dr("machine_id"))
            Dim stop_reason As String = IIf(IsDBNull(dr("stop_reason")), "", dr("stop_reason"))
            Dim stopTime As Double = IIf(IsDBNull(dr("stop_time")), 0, dr("stop_time"))

            ' Rows with an empty machine or reason, or a stop_time of zero or less, are left out
            ' of the sums.
            If machineId <> "" AndAlso stop_reason <> "" AndAlso stopTime > 0 Then
                If Not dicMachine.ContainsKey(machineId) Then
                    dicMachine.Add(machineId, New Dictionary(Of String, Double))
                End If

                If Not dicMachine(machineId).ContainsKey(stop_reason) Then
                    dicMachine(machineId).Add(stop_reason, 0)
                End If

                dicMachine(machineId)(stop_reason) += stopTime


            End If
        Next

        RaiseEvent LoggValue("RearangeData, dictionary create, machines: " & dicMachine.Count)

        'get distinct stop codes
        Dim DsStopReason As DataSet = dmDataManager.loadSynchronusData(New clsDataDescriptor(enmDataType.StopReason, False))

        ' The column list comes from the stop-code table, not from the result rows. A summed
        ' reason whose text does not exactly match a trimmed code, including case, appears in no
        ' column.
        Dim lstUniqStopCodes As New List(Of String)

        For Each row As DataRow In DsStopReason.Tables(0).Rows
            Dim stop_code As String = IIf(IsDBNull(row("stop_code")), "", row("stop_code"))
            If stop_code <> "" Then
                ' Codes are trimmed on both sides before de-duplication, so " A " and "A" become
                ' one column.
                stop_code = LTrim(RTrim(stop_code))
                If Not lstUniqStopCodes.Contains(stop_code) Then
                    lstUniqStopCodes.Add(stop_code)
                End If
            End If
        Next

        RaiseEvent LoggValue("RearangeData, stop reasons downloaded, count: " & lstUniqStopCodes.Count)
        'create new dataset and datatable
        Dim ds As New DataSet
        Dim dt As New DataTable()
        Dim machineColumn As New DataColumn("machine_id", GetType(String))
        dt.Columns.Add(machineColumn)

        'create stop reason columns
        For Each stopReason In lstUniqStopCodes
            Dim stopReasonColumn As New DataColumn(stopReason, GetType(Double))
            dt.Columns.Add(stopReasonColumn)
        Next

        'create rows
        For Each item In dicMachine
            Dim drNew As DataRow = dt.NewRow
            drNew("machine_id") = item.Key
            For Each stopReason In lstUniqStopCodes
                Dim stopReasonVal As Double = 0
                If item.Value.ContainsKey(stopReason) Then
                    stopReasonVal = item.Value(stopReason)
                End If
                ' Math.Round uses banker's rounding by default, so a product of 22.5 gives 22 and
                ' 23.5 gives 24.
                drNew(stopReason) = Math.Round(stopReasonVal * 60)
            Next
            dt.Rows.Add(drNew)
        Next

        ds.Tables.Add(dt)


        Return ds
    End Function


    ''' <summary>
    ''' Formats a fractional number as "HH:MM". It takes the whole part as hours and the fraction
    ''' times 60 as minutes. Example: 2.5 gives "02:30". Hours of 10 or more are printed as they
    ''' are, so 12.25 gives "12:15".
    ''' </summary>
    Private Function ConvertHoursToHHMM(inputValue As Double) As String
        Dim intHours As Integer = Math.Floor(inputValue)
        ' Assigning to an Integer rounds to the nearest value (banker's rounding), so 1.999 gives
        ' 59.94 minutes, which rounds to 60.
        Dim intMinutes As Integer = (inputValue - intHours) * 60

        ' Handle cases where minutes might be 60 due to rounding
        If intMinutes = 60 Then
            ' Carries a rounded 60 into the hours. With that carry, 1.999 ends as "02:00".
            intHours += 1
            intMinutes = 0
        End If


        Return IIf(intHours < 10, "0" & intHours, intHours) & ":" & IIf(intMinutes < 10, "0" & intMinutes, intMinutes)
    End Function


    ''' <summary>
    ''' Reads the subscription's current cell and queues a change when this is the first read or
    ''' when the string forms of the new and old values differ. Comparing strings means, for
    ''' example, 45 and 45.0 as Double count as equal. A missing machine row yields False, whose
    ''' text "False" is compared like any other value.
    ''' </summary>
    Private Sub GetSubscriptionValue(subscription As StopReasonSubscription)
        Try
            If subscription Is Nothing OrElse dtStopReasons Is Nothing Then
                Exit Sub
            End If

            Dim varNewValue As Object = GetData(subscription)

            ' The stored Value is updated only when a change is queued, so it always holds the
            ' last value reported to subscribers.
            If subscription.FirstTime OrElse Not Convert.ToString(varNewValue) = Convert.ToString(subscription.Value) Then
                subscription.Value = varNewValue
                subscription.FirstTime = False
                lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, subscription.Value, Now, 192))
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StopReasonSubscriptionManager - GetSubscriptionValue, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Filters the cached table on the subscription's machine and takes the first matching row. It
    ''' then converts that row's stop-reason cell according to RequestedDataType. It returns False
    ''' when no row matches and Nothing for an unrecognised type name.
    ''' </summary>
    Private Function GetData(subscription As StopReasonSubscription) As Object
        Dim drStopReason As DataRow = Nothing

        If Not dtStopReasons Is Nothing Then
            Dim dv As New DataView(dtStopReasons)
            ' Single quotes are doubled so that a machine id containing a quote stays a valid
            ' RowFilter string literal.
            dv.RowFilter = "machine_id = '" & subscription.Machine_id.Replace("'", "''") & "'"

            Dim dt As DataTable = dv.ToTable

            If dt.Rows.Count > 0 Then
                drStopReason = dt.Rows(0)
            End If
        End If

        If drStopReason Is Nothing Then
            Return False
        End If

        Try
            ' The name is lower-cased, so "Int" and "INT" select the same conversion. IIf
            ' evaluates both branches, so the cell is read even for a DBNull value.
            Select Case subscription.RequestedDataType.ToLower()
                Case "default"
                    Return IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason))
                Case "blob"
                    Return IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason))
                Case "bstr"
                    Return CStr(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "bool"
                    ' A DBNull cell becomes Nothing before conversion, which turns into False for
                    ' bool, 0 for the numeric types and the default Date for date.
                    Return CBool(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "date"
                    Return CDate(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "decimal"
                    Return CDec(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "int"
                    Return CInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "i1"
                    Return CInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "i2"
                    Return CInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "i4"
                    Return CInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "i8"
                    Return CInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "uint"
                    Return CUInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "ui1"
                    Return CUInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "ui2"
                    Return CUInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "ui4"
                    Return CUInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
                Case "ui8"
                    Return CUInt(IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason)))
            End Select
        Catch ex As Exception
            ' If a conversion fails, the raw cell value is returned unconverted. If the
            ' stop-reason column itself does not exist, this lookup throws again and
            ' GetSubscriptionValue logs the error, leaving the stored value unchanged.
            Return IIf(IsDBNull(drStopReason(subscription.StopReason)), Nothing, drStopReason(subscription.StopReason))
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Runs a SQL text against the given connection string and fills the result into a table named
    ''' strTableName. It returns Nothing on any failure, closing the connection first if it was
    ''' opened.
    ''' </summary>
    Private Function fensavo_execsql_ds(ByVal sql_text As String, ByVal connection_string As String, Optional ByVal caller_name As String = "", Optional ByVal strTableName As String = "NewDataTable", Optional ByVal intTimeout As Integer = 15) As DataSet
        Dim dsData As New DataSet()
        Dim dsSQL As New SqlCommand()
        Dim DBconnection As New SqlConnection()

        Try
            ' The command timeout never goes below 15 seconds; a smaller or zero value is raised
            ' to 15.
            If intTimeout > 15 Then
                dsSQL.CommandTimeout = intTimeout
            Else
                dsSQL.CommandTimeout = 15
            End If

            DBconnection.ConnectionString = connection_string
            dsSQL.Connection = DBconnection
            dsSQL.CommandText = sql_text

            DBconnection.Open()

            Dim daTempDataAdapter As New SqlDataAdapter(dsSQL)
            daTempDataAdapter.Fill(dsData, strTableName)

            ' Fill leaves a connection it did not open itself in the open state, so it is closed
            ' here explicitly.
            If DBconnection.State = ConnectionState.Open Then
                DBconnection.Close()
            End If
        Catch ex As Exception
            If DBconnection.State = ConnectionState.Open Then
                DBconnection.Close()
            End If
            Return Nothing
        End Try

        Return dsData
    End Function
End Class
