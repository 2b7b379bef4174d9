' Polls SQL queries on a timer for subscriptions keyed by record number, and reports values that
' change. Callers stage additions and removals in queues guarded by lockQueues. Each background
' pass first folds those queues into lstSubscriptions, then runs every subscription whose
' NextSubscribe time has passed, collecting changes in lstValuesChanged. When the pass completes,
' RunWorkerCompleted raises ProcessValueChange for each collected change and re-enables the timer,
' whose Tick disables itself and starts the next pass, so passes run one after another. Nothing is
' polled until StartManager is called, and StopManager ends the cycle.
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.Text
Imports System.Linq

Public Class SQLSubscriptionManager

    ''' <summary>
    ''' Holds one subscription's query, where to run it, its poll period in milliseconds and the
    ''' last reported value; HasValue stays False until the first completed poll, so that first
    ''' result is reported even when it is Nothing.
    ''' </summary>
    Private Class SQLSubscription
        Public Record_no As Integer
        Public NextSubscribe As Date
        Public SubscriptionRate As Integer
        Public Query As String
        Public Value As Object
        Public RequestedDataType As String
        Public DataSource As String
        Public ConnectionString As String
        Public HasValue As Boolean = False

        Public Sub New(Record_no As Integer, SubscriptionRate As Integer, Query As String,
                       Optional RequestedDataType As String = "default", Optional DataSource As String = "Fensavo",
                       Optional ConnectionString As String = "")
            Me.Record_no = Record_no
            Me.SubscriptionRate = SubscriptionRate
            ' Rates below 10 ms are raised to 10, the timer interval; for example a rate of 0 is
            ' stored as 10 and polled on about every pass.
            If Me.SubscriptionRate < 10 Then
                Me.SubscriptionRate = 10
            End If
            ' The first poll is due one period after construction, counted from the rate argument
            ' as it was passed in.
            Me.NextSubscribe = Now.AddMilliseconds(SubscriptionRate)
            Me.Query = Query
            Me.Value = Nothing
            Me.RequestedDataType = RequestedDataType
            Me.DataSource = DataSource
            Me.ConnectionString = ConnectionString
        End Sub

        ''' <summary>
        ''' Two subscriptions are equal when their record numbers match, whatever their query or
        ''' rate; any other object falls back to reference equality.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf obj Is SQLSubscription Then
                Return CType(obj, SQLSubscription).Record_no = Me.Record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function

        ''' <summary>
        ''' Used in the log message raised when a subscription is already active.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.AppendLine("Record_no: " & Record_no)
            sb.AppendLine("Query: " & Query)
            sb.AppendLine("SubscriptionRate: " & SubscriptionRate)
            Return sb.ToString
        End Function
    End Class

    Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Event LoggValue(ByVal loggText As String)

    ''' <summary>
    ''' Used for the "fensavo" data source; ODBC subscriptions carry their own connection string
    ''' instead.
    ''' </summary>
    Public ConnectionString As String
    ''' <summary>
    ''' lstSubscriptions is changed only inside the background pass; callers stage changes in
    ''' lstNewSubscriptions and lstPendingRemovalSubscriptions, which are accessed under lockQueues.
    ''' </summary>
    Private lstSubscriptions As New List(Of SQLSubscription)
    Private lstNewSubscriptions As New List(Of SQLSubscription)
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    ''' <summary>
    ''' Filled by the worker during a pass and drained by RunWorkerCompleted once the pass has
    ''' finished.
    ''' </summary>
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)
    Private lockQueues As New Object
    ''' <summary>
    ''' Checked when a pass completes, so StopManager keeps the timer from being re-armed.
    ''' </summary>
    Private blnStopRequested As Boolean = False

    Private bgwSubscriber As New System.ComponentModel.BackgroundWorker
    Private tmrSubscriber As New Timer

    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return lstSubscriptions.Count
        End Get
    End Property
    ''' <summary>
    ''' True only while a pass is executing, not while the manager is merely started; between passes
    ''' it reads False.
    ''' </summary>
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property

    ''' <summary>
    ''' Wires the worker and timer handlers; the 10 ms timer interval is the pause between one pass
    ''' completing and the next starting.
    ''' </summary>
    Public Sub New(ConnectionString)
        Me.ConnectionString = ConnectionString
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = 10
        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' Starts a pass at once and arms the timer; if a pass is already running, the Tick handler's
    ''' busy check simply skips starting another.
    ''' </summary>
    Public Sub StartManager()
        blnStopRequested = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub
    ''' <summary>
    ''' CancelAsync only sets CancellationPending; the running pass skips its remaining queries but
    ''' still completes and delivers the changes already collected.
    ''' </summary>
    Public Sub StopManager()
        blnStopRequested = True
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    Private Sub StartSubscriber()
        Try
            ' Checking IsBusy avoids calling RunWorkerAsync while a pass runs; any other exception
            ' is logged rather than thrown.
            If bgwSubscriber.IsBusy = False Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in SQLSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stages a subscription that takes effect at the start of the next pass. The record number is
    ''' also queued for removal, and removals run before additions, so re-subscribing replaces the
    ''' active entry. Example: record 5 active at 500 ms, subscribed again at 1000 ms; the rate
    ''' differs, so the next pass removes the old entry and adds the new one.
    ''' </summary>
    Public Sub SubscribeValue(Record_no As Integer,
                              SubscriptionRate As Integer, Query As String,
                              Requested_data_type As String, data_source As String,
                              connection_string As String)
        ' Record numbers of zero or below and null or empty queries are rejected with an
        ' exception.
        If Record_no <= 0 Or String.IsNullOrEmpty(Query) Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with query: " & Query)
        End If
        Dim sql_sub As New SQLSubscription(Record_no, SubscriptionRate, Query, Requested_data_type, data_source, connection_string)
        SyncLock lockQueues
        If isSubscribed(sql_sub) = False Then
            ' A second call for the same record before the next pass replaces the first staged
            ' entry.
            lstNewSubscriptions.RemoveAll(Function(s) s.Record_no = Record_no)
            lstNewSubscriptions.Add(sql_sub)
            lstPendingRemovalSubscriptions.Add(Record_no)
        Else
            RaiseEvent LoggValue("Subscription " & vbNewLine & sql_sub.ToString & vbNewLine & " is already subscribed.")
        End If
        End SyncLock
    End Sub
    ''' <summary>
    ''' Compares record number, query and rate only, against active subscriptions and not staged
    ''' ones. Data source, connection string and data type are ignored. Rates are compared after
    ''' clamping, so a request at 5 ms matches an active entry at 10 ms.
    ''' </summary>
    Private Function isSubscribed(subscription As SQLSubscription) As Boolean
        Try
            If subscription Is Nothing Then
                Return False
            End If
            For Each itm In lstSubscriptions
                If itm.Record_no = subscription.Record_no AndAlso itm.Query = subscription.Query AndAlso itm.SubscriptionRate = subscription.SubscriptionRate Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in SQLSubscriptionManager - isSubscribed, message: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes effect at the start of the next pass; an unknown record number is discarded without
    ''' effect.
    ''' </summary>
    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock lockQueues
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. The pending queues are applied under the lock, then due
    ''' subscriptions are polled outside it so callers can stage changes while queries execute.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            Try
                ' Handle pending changes-
                SyncLock lockQueues
                If lstPendingRemovalSubscriptions.Count > 0 Then
                    ' Each pending record number removes at most one entry, the first match found,
                    ' before moving on.
                    For i = 0 To lstPendingRemovalSubscriptions.Count - 1
                        For j = 0 To lstSubscriptions.Count - 1
                            If lstSubscriptions.Item(j).Record_no = lstPendingRemovalSubscriptions.Item(i) Then
                                lstSubscriptions.RemoveAt(j)
                                Exit For
                            End If
                        Next
                    Next
                End If
                lstPendingRemovalSubscriptions.Clear()
                ' Additions are applied after removals, which is what lets SubscribeValue replace
                ' an entry with the same record number.
                If lstNewSubscriptions.Count > 0 Then
                    For i = 0 To lstNewSubscriptions.Count - 1
                        lstSubscriptions.Add(lstNewSubscriptions.Item(i))
                    Next
                End If
                lstNewSubscriptions.Clear()
                End SyncLock

                If lstSubscriptions.Count > 0 Then
                    For Each subscription In lstSubscriptions
                        ' Cancellation is checked before each subscription, so a stop request
                        ' takes effect between queries, not during one.
                        If bgwSubscriber.CancellationPending = False AndAlso subscription.NextSubscribe <= Now Then
                            GetSubscriptionValue(subscription)
                        End If
                    Next
                End If
            Catch ex As Exception
                RaiseEvent LoggValue("Exception in SQLSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
            End Try
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in SQLSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs after each pass through BackgroundWorker's completion callback, which is marshalled to
    ''' the starting thread's synchronization context when one exists; events are raised only after
    ''' the worker has stopped adding to lstValuesChanged.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            If lstValuesChanged.Count > 0 Then
                For Each itm In lstValuesChanged
                    RaiseEvent ProcessValueChange(itm)
                Next
                lstValuesChanged.Clear()
            End If
            Return
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in SQLSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Finally runs even after the Return above, so the timer is re-armed after every pass
            ' unless StopManager was called.
            ' Together with the Tick handler turning it off, this keeps passes from overlapping.
            If blnStopRequested = False Then
                tmrSubscriber.Enabled = True
            End If
        End Try
    End Sub
    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' Disabled first so no further tick fires while this pass is in progress.
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub


    ''' <summary>
    ''' Runs the query, takes column 0 of row 0, and queues a change when the value differs from the
    ''' last one or none has been reported yet. A result that fails ds_is_valid is reported as
    ''' Nothing with quality 203, and a valid one with 192.
    ''' </summary>
    Private Sub GetSubscriptionValue(subscription As SQLSubscription)
        Dim ds As DataSet
        Try
            If subscription Is Nothing Then
                Return
            End If
            Dim EvalValue As Object
            Dim ValueQuality As Int16
            ' Source names match case-insensitively; "fensavo" uses the manager's connection
            ' string, "odbc" the subscription's own.
            Select Case subscription.DataSource.ToLower
                Case "fensavo"
                    ds = fensavo_execsql_ds(subscription.Query, ConnectionString)
                Case "odbc"
                    ds = fensavo_odbc_execsql_ds(subscription.Query, subscription.ConnectionString)
            End Select
            If ds_is_valid(ds) Then
                ' Row 0 is read only after ds_is_valid has accepted the DataSet.
                EvalValue = Me.GetData(ds.Tables(0).Rows(0), subscription)
                ValueQuality = 192
            Else
                EvalValue = Nothing
                ValueQuality = 203
            End If
            If ValueChanged(EvalValue, subscription.Value) Or subscription.HasValue = False Then
                subscription.Value = EvalValue
                subscription.HasValue = True
                lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, subscription.Value, Now, ValueQuality))
            End If
            ' Reached only when no exception occurred; after a failure NextSubscribe stays in the
            ' past, so the query is retried on the next pass, about 10 ms later.
            subscription.NextSubscribe = Now.AddMilliseconds(subscription.SubscriptionRate)
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in SQLSubscriptionManager - GetSubscriptionValue, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Byte arrays are compared by content because the late-bound &lt;&gt; operator is not defined
    ''' for them; when only one side is a byte array, Object.Equals decides, so Nothing against a
    ''' byte array counts as a change. Other values use the late-bound &lt;&gt; comparison.
    ''' </summary>
    Private Function ValueChanged(newValue As Object, oldValue As Object) As Boolean
        If TypeOf newValue Is Byte() OrElse TypeOf oldValue Is Byte() Then
            If TypeOf newValue Is Byte() AndAlso TypeOf oldValue Is Byte() Then
                Return Not CType(newValue, Byte()).SequenceEqual(CType(oldValue, Byte()))
            End If
            Return Not Object.Equals(newValue, oldValue)
        End If
        Return newValue <> oldValue
    End Function

    ''' <summary>
    ''' Converts column 0 according to RequestedDataType, matched case-insensitively. DBNull becomes
    ''' Nothing before conversion, so numeric types yield 0, "bool" yields False and "bstr" yields
    ''' Nothing. A failed conversion returns the raw value, and an unrecognised type name returns
    ''' Nothing.
    ''' </summary>
    Private Function GetData(row As DataRow, subscription As SQLSubscription)
        Try
            Select Case subscription.RequestedDataType.ToLower
                Case "default"
                    Return IIf(IsDBNull(row(0)), Nothing, row(0))
                Case "blob"
                    Return IIf(IsDBNull(row(0)), Nothing, row(0))
                Case "bstr"
                    Return CStr(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "bool"
                    Return CBool(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "date"
                    Return CDate(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "decimal"
                    Return CDec(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "int"
                    Return CInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "i1"
                    Return CInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "i2"
                    Return CInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "i4"
                    Return CInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "i8"
                    Return CInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "uint"
                    Return CUInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "ui1"
                    Return CUInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "ui2"
                    Return CUInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "ui4"
                    Return CUInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
                Case "ui8"
                    Return CUInt(IIf(IsDBNull(row(0)), Nothing, row(0)))
            End Select
        Catch ex As Exception
            Return IIf(IsDBNull(row(0)), Nothing, row(0))
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Fills a table named strTableName through SqlClient. On any failure it logs the SQL text and
    ''' timeout and returns Nothing; the Finally block disposes the adapter, command and connection
    ''' in both cases.
    ''' </summary>
    Private Function fensavo_execsql_ds(ByVal sql_text As String, ByVal connection_string As String, Optional caller_name As String = "", Optional strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15) As DataSet
        Dim myDataSet As New DataSet
        Dim cmd As New SqlCommand
        Dim conn As New SqlConnection
        Dim da As SqlDataAdapter = Nothing

        Try
            ' The command timeout is never below 15 seconds: 5 becomes 15, while 30 stays 30.
            If intTimeout > 15 Then
                cmd.CommandTimeout = intTimeout
            Else
                cmd.CommandTimeout = 15
            End If

            conn.ConnectionString = connection_string
            cmd.Connection = conn
            cmd.CommandText = sql_text
            conn.Open()
            da = New SqlDataAdapter(cmd)
            da.Fill(myDataSet, strTableName)
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If

        Catch ex As Exception
            If caller_name <> "" Then
                RaiseEvent LoggValue("frmOPC_connector - Calling routine : [" & caller_name & "] *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & vbCrLf & "CommandTimeout = " & intTimeout)
            Else
                RaiseEvent LoggValue("frmOPC_connector - *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & vbCrLf & "CommandTimeout = " & intTimeout)
            End If

            Return Nothing
        Finally
            If da IsNot Nothing Then
                da.Dispose()
            End If
            cmd.Dispose()
            conn.Dispose()
        End Try

        Return myDataSet
    End Function
    ''' <summary>
    ''' Unlike the SqlClient variant, failures are only logged; the DataSet returned is never
    ''' Nothing and has no tables when the connection could not be opened.
    ''' </summary>
    Public Function fensavo_odbc_execsql_ds(ByVal strSql As String, connection_string As String) As DataSet
        Dim myDB As OdbcConnection
        Dim myDataSet As DataSet
        Dim myDataAdapter As OdbcDataAdapter
        Dim strConnection As String

        myDataAdapter = New OdbcDataAdapter()
        myDataSet = New DataSet()
        strConnection = connection_string

        Try
            myDB = New OdbcConnection
            ' Limits the wait for opening the connection to 15 seconds; the query itself uses the
            ' command's own timeout.
            myDB.ConnectionTimeout = 15
            myDB.ConnectionString = strConnection
            myDB.Open()

        Catch ex As Exception
            RaiseEvent LoggValue("SQLSubscriptionManager - fensavo_odbc_execsql_ds : Failed opening DB-connection, message : " & ex.Message)
        End Try

        If myDB.State = ConnectionState.Open Then
            Dim myCommand As OdbcCommand = New OdbcCommand(strSql, myDB)

            Try
                myDataAdapter.SelectCommand = myCommand
                myDataAdapter.Fill(myDataSet)
                myDataAdapter.Dispose()

            Catch ex As Exception
                RaiseEvent LoggValue("SQLSubscriptionManager - fensavo_odbc_execsql_ds : Failed executing SQL-Query : " & strSql & vbCrLf & ex.Message)
            End Try
        End If

        ' Closes the connection on both the success path and the failed-query path.
        If myDB.State = ConnectionState.Open Then
            myDB.Close()
        End If

        Return myDataSet
    End Function
End Class
