' Tracks value subscriptions, each naming a record number, a machine_id and a column, and reports
' their changes by polling a status-view table. Callers queue additions and removals under
' objSubscriptionLock. A BackgroundWorker run applies those queues, reloads the table through
' dmDataManager at most every 10 seconds, reads each subscription's column from the row whose
' machine_id matches, and collects the values that changed. When the run completes, the changes
' are raised as ProcessValueChange events and the 100 ms timer is re-armed, which starts the next
' run. Polling begins only after StartManager; StopManager stops the re-arming and asks a running
' worker to cancel.
Imports System.Data.SqlClient
Imports System.Linq
Public Class StatusViewManager
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(loggText As String)


    ''' <summary>
    ''' Holds one subscription and the last value reported for it; FirstTime makes the first read
    ''' count as a change even when it equals the initial Nothing.
    ''' </summary>
    Private Class SQLSubscription
        Public Record_no As Integer
        Public Value As Object
        Public RequestedDataType As String
        Public ConnectionString As String
        Public Machine_id As String
        Public Column As String
        Public FirstTime As Boolean = True
        Public Sub New(ByVal Record_no As Integer, ByVal Machine_id As String, ByVal Column As String, Optional ByVal RequestedDataType As String = "default", Optional ByVal ConnectionString As String = "")
            Me.Record_no = Record_no
            Me.Value = Nothing
            Me.RequestedDataType = RequestedDataType
            Me.ConnectionString = ConnectionString
            Me.Machine_id = Machine_id
            Me.Column = Column
        End Sub
        ''' <summary>
        ''' Two subscriptions count as equal when their Record_no values match, whatever their
        ''' machine or column.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            Dim myAdd As SQLSubscription = TryCast(obj, SQLSubscription)
            If (myAdd IsNot Nothing) Then
                Return myAdd.Record_no = Me.Record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Active set read by the worker; it is changed only inside DoWork, under the lock, from the
    ''' two queues below.
    ''' </summary>
    Private lstSubscriptions As New List(Of SQLSubscription)
    Private lstNewSubscriptions As New List(Of SQLSubscription)
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    ''' <summary>
    ''' Filled by the worker and drained by the completed handler without the lock; this relies on a
    ''' run never overlapping the handler.
    ''' </summary>
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)
    Private ReadOnly objSubscriptionLock As New Object
    Private blnManagerStarted As Boolean
    Private bgwSubscriber As New System.ComponentModel.BackgroundWorker
    Private tmrSubscriber As New Windows.Forms.Timer

    Private dmDataManager As clsDataManager

    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return Me.lstSubscriptions.Count
        End Get
    End Property
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return Me.bgwSubscriber.IsBusy
        End Get
    End Property

    Sub New(ByVal dmDataManager As clsDataManager)
        Me.dmDataManager = dmDataManager
        Me.bgwSubscriber.WorkerSupportsCancellation = True
        Me.tmrSubscriber.Interval = 100

        ' Because the clock starts now, the first table load happens about 10 seconds after
        ' construction, and until then no values are read.
        Me.SynchronizationTime = Now

        AddHandler Me.bgwSubscriber.DoWork, AddressOf Me.bgwSubscriber_DoWork
        AddHandler Me.bgwSubscriber.RunWorkerCompleted, AddressOf Me.bgwSubscriber_RunWorkerCompleted
        AddHandler Me.tmrSubscriber.Tick, AddressOf Me.tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' Runs the worker once at once; the timer then keeps the polling going.
    ''' </summary>
    Public Sub StartManager()
        Me.blnManagerStarted = True
        Me.StartSubscriber()
        Me.tmrSubscriber.Enabled = True
    End Sub
    ''' <summary>
    ''' Clearing the flag keeps the completed handler from re-enabling the timer; CancelAsync only
    ''' skips the value reads if DoWork has not reached them yet.
    ''' </summary>
    Public Sub StopManager()
        Me.blnManagerStarted = False
        Me.tmrSubscriber.Enabled = False
        If Me.bgwSubscriber.IsBusy Then Me.bgwSubscriber.CancelAsync()
    End Sub
    ''' <summary>
    ''' A call while a run is in progress does nothing, so runs never stack.
    ''' </summary>
    Private Sub StartSubscriber()
        Try
            If Not Me.bgwSubscriber.IsBusy Then
                Me.bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StatusViewManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Record_no must be positive and Machine_id and Column non-empty, otherwise this throws before
    ''' anything is queued.
    ''' </summary>
    Public Sub SubscribeValue(ByVal Record_no As Integer, ByVal Machine_id As String, ByVal Column As String, ByVal Requested_data_type As String, ByVal connection_string As String)
        If Record_no <= 0 Or String.IsNullOrEmpty(Machine_id) = True Or String.IsNullOrEmpty(Column) = True Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with machine_id: " & Machine_id & " on column: " & Column)
        End If

        SyncLock Me.objSubscriptionLock
        Me.lstNewSubscriptions.Add(item:=New SQLSubscription(Record_no:=Record_no, Machine_id, Column, RequestedDataType:=Requested_data_type, ConnectionString:=connection_string))
        ' Queuing a removal with the same number makes a re-subscription replace any existing
        ' entry, because DoWork applies removals before additions.
        Me.lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub
    ''' <summary>
    ''' Takes effect only at the start of the next worker run.
    ''' </summary>
    Public Sub RemoveSubscription(ByVal Record_no As Integer)
        SyncLock Me.objSubscriptionLock
            Me.lstPendingRemovalSubscriptions.Add(item:=Record_no)
        End SyncLock
    End Sub

    Private SynchronizationTime As Date
    Private dtObject_status_view_client As DataTable
    Private Sub bgwSubscriber_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            Try
                SyncLock Me.objSubscriptionLock
                If Me.lstPendingRemovalSubscriptions.Count > 0 Then
                    For i As Integer = 0 To Me.lstPendingRemovalSubscriptions.Count - 1
                        ' Each queued number removes at most one active subscription, the first
                        ' one that matches.
                        For x As Integer = 0 To Me.lstSubscriptions.Count - 1
                            If Me.lstSubscriptions.Item(x).Record_no = Me.lstPendingRemovalSubscriptions.Item(i) Then
                                Me.lstSubscriptions.RemoveAt(x)
                                Exit For
                            End If
                        Next
                    Next
                End If
                Me.lstPendingRemovalSubscriptions.Clear()

                If Me.lstNewSubscriptions.Count > 0 Then
                    For i As Integer = 0 To Me.lstNewSubscriptions.Count - 1
                        Me.lstSubscriptions.Add(item:=Me.lstNewSubscriptions.Item(i))
                    Next
                End If
                Me.lstNewSubscriptions.Clear()
                End SyncLock

                ' Example: with SynchronizationTime at 12:00:00, a run at 12:00:09 reuses the
                ' cached table and a run at 12:00:10 reloads it. A failed load leaves the table
                ' Nothing for the next 10 seconds.
                If Me.SynchronizationTime.AddSeconds(10) <= Now Then
                    Me.dtObject_status_view_client = Me.GetStatusViewTable
                    Me.SynchronizationTime = Now
                End If

                ' A cancel request or an empty table skips reading, but the queues above have
                ' still been applied.
                If Me.dtObject_status_view_client IsNot Nothing AndAlso Me.lstSubscriptions.Count > 0 AndAlso Me.bgwSubscriber.CancellationPending = False Then
                    For Each itemSubscription In Me.lstSubscriptions
                        Me.GetSubscriptionValue(subscription:=itemSubscription)
                    Next
                End If
            Catch ex As Exception
                RaiseEvent LoggValue("Exception in StatusViewManager - bgwSubscriber_DoWork, message: " & ex.Message)
            End Try
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StatusViewManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub
    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            ' If a handler throws, Clear is skipped, so the whole list, including items already
            ' raised, is raised again after the next run.
            If Me.lstValuesChanged.Count > 0 Then
                For Each updatedItem In Me.lstValuesChanged
                    RaiseEvent ProcessValueChange(updatedItem)
                Next
                Me.lstValuesChanged.Clear()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StatusViewManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' The timer is re-enabled only here, while the manager is started, so a new run starts
            ' about 100 ms after the previous one finishes, and runs never overlap.
            Me.tmrSubscriber.Enabled = Me.blnManagerStarted
        End Try
    End Sub
    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' Disabling first means no further tick fires while this run is in progress; the completed
        ' handler re-enables the timer.
        Me.tmrSubscriber.Enabled = False
        Me.StartSubscriber()
    End Sub

    ''' <summary>
    ''' Returns the first table of the loaded set, or Nothing when the set fails ds_is_valid or
    ''' loading throws.
    ''' </summary>
    Private Function GetStatusViewTable() As DataTable
        Try
            Dim ds As DataSet = Me.dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.StatusViewClient, True))
            If ds_is_valid(ds) = True Then Return ds.Tables(0)
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StatusViewManager - GetStatusView, message: " & ex.Message)
        End Try

        Return Nothing
    End Function
    Private Sub GetSubscriptionValue(ByVal subscription As SQLSubscription)
        Try
            If subscription Is Nothing Then Exit Sub
            If Me.dtObject_status_view_client Is Nothing Then Exit Sub

            Dim New_val As Object = Me.GetData(subscription:=subscription)
            ' Only a first read or a differing value is queued as an event, stamped with the
            ' current time and good quality.
            If subscription.FirstTime OrElse Not ValuesEqual(New_val, subscription.Value) Then
                subscription.Value = New_val
                subscription.FirstTime = False

                Me.lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, subscription.Value, Now, ValueTimestampQuality.GOOD_QUALITY))
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in SQLSubscriptionManager - GetSubscriptionValue, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Byte arrays are compared by content, because Object.Equals on arrays compares references
    ''' only. Everything else uses Object.Equals, which also treats two Nothing values as equal.
    ''' </summary>
    Private Shared Function ValuesEqual(ByVal a As Object, ByVal b As Object) As Boolean
        Dim arrA As Byte() = TryCast(a, Byte())
        Dim arrB As Byte() = TryCast(b, Byte())
        If arrA IsNot Nothing AndAlso arrB IsNot Nothing Then Return arrA.SequenceEqual(arrB)
        Return Object.Equals(a, b)
    End Function

    ''' <summary>
    ''' Filters the cached table to rows with the subscription's machine_id and takes the first row,
    ''' then converts the column according to RequestedDataType.
    ''' </summary>
    Private Function GetData(ByVal subscription As SQLSubscription) As Object
        Dim datarow As DataRow = Nothing

        If Me.dtObject_status_view_client IsNot Nothing Then
            Dim dv As New DataView(Me.dtObject_status_view_client)
            dv.RowFilter = "machine_id = '" & subscription.Machine_id & "'"

            Dim dt As DataTable = dv.ToTable

            If dt.Rows.Count > 0 Then
                datarow = dt.Rows(0)
            End If
        End If

        If datarow Is Nothing Then
            ' With no matching row, the value is the Boolean False rather than Nothing.
            Return False
        Else
            Try
                ' A DBNull value becomes Nothing before conversion. Example: under "int" a DBNull
                ' column gives CInt(Nothing) = 0, under "bool" it gives False, and under "bstr" it
                ' gives Nothing. A RequestedDataType of Nothing makes ToLower throw, so the catch
                ' returns the raw value.
                Select Case subscription.RequestedDataType.ToLower
                    Case "default" : Return IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column))
                    Case "blob" : Return IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column))
                    Case "bstr" : Return CStr(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "bool" : Return CBool(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "date" : Return CDate(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "decimal" : Return CDec(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "int" : Return CInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "i1" : Return CInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "i2" : Return CInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "i4" : Return CInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    ' A value outside the Int32 range, such as 5000000000, makes CInt throw
                    ' OverflowException, and the catch returns the raw value.
                    Case "i8" : Return CInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "uint" : Return CUInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "ui1" : Return CUInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "ui2" : Return CUInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "ui4" : Return CUInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                    Case "ui8" : Return CUInt(IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column)))
                End Select
            Catch ex As Exception
                ' Any failed conversion falls back to the unconverted column value, with DBNull
                ' mapped to Nothing.
                Return IIf(IsDBNull(datarow(subscription.Column)) = True, Nothing, datarow(subscription.Column))
            End Try
        End If
        ' Reached for a RequestedDataType not listed above, so such subscriptions always read
        ' Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs a query on its own connection and fills the result into a new DataSet under
    ''' strTableName. On any exception it logs the message and returns Nothing. The Finally block
    ''' disposes the connection in both cases.
    ''' </summary>
    Private Function fensavo_execsql_ds(ByVal sql_text As String, ByVal connection_string As String, Optional ByVal caller_name As String = "", Optional ByVal strTableName As String = "NewDataTable", Optional ByVal intTimeout As Integer = 15) As DataSet
        Dim ds As New DataSet
        Dim _cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
        Dim _connection As SqlClient.SqlConnection = New SqlClient.SqlConnection
        Dim _da As SqlClient.SqlDataAdapter
        Try
            ' The timeout is never below 15 seconds. For example, 5 gives 15 and 30 gives 30.
            If intTimeout > 15 Then
                _cmd.CommandTimeout = intTimeout
            Else
                _cmd.CommandTimeout = 15
            End If
            _connection.ConnectionString = connection_string
            _cmd.Connection = _connection
            _cmd.CommandText = sql_text
            _connection.Open()
            _da = New SqlClient.SqlDataAdapter(_cmd)
            _da.Fill(ds, strTableName)
            If _connection.State = ConnectionState.Open Then
                _connection.Close()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in StatusViewManager - fensavo_execsql_ds, message: " & ex.Message)
            Return Nothing
        Finally
            _connection.Dispose()
        End Try
        Return ds
    End Function
End Class
