' Receives UDP datagrams on one or more local ports, turns each payload into a typed value for
' every matching subscription, and raises ProcessValueChange once a value has been confirmed.
' Subscriptions are keyed by "sender IP:local port". SubscribeValue and RemoveSubscription only
' queue changes under objSubscriptionLock, and the subscriber worker applies removals, then
' additions, then drains the packet queue on its own thread. A second worker keeps one
' PortListener thread per subscribed port; each thread receives a single datagram, hands it to
' AddListenerValue and ends so it can be started again. Timers restart both workers whenever they
' are idle, so nothing is received until StartManager has been called.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Net
Imports System.Text.RegularExpressions


Public Class UDPSubscriptionManager
    ''' <summary>
    ''' One subscription: how its payload is decoded and converted, plus the state used to confirm a
    ''' value (recent-value queue, current Value, TimeStamp, last confirmation time).
    ''' </summary>
    Private Class UDPSubscriptionValue
        Public record_no As Integer
        Public IPAddress As String
        Private ParseType As String
        Public Value As Object
        Private queueRecentValues As SingleQueue(Of Object)
        Public TimeStamp As DateTime
        Private UDP_trust_count As Integer
        Private SubscriptionRate As Integer
        Private LatestSubscription As DateTime
        Private RequestedDataType As String
        Private StringStart As Integer
        Private StringLength As Integer
        Private FirstTime As Boolean
        Public UDP_Port As Integer
        Private ParseRegEx As String = "[[A-Z0\s,]+([0-9][0-9.]+)"
        Private UseCustomRegex As Boolean

        Public Sub New(record_no As Integer, IPAddress As String, ParseType As String, UDP_trust_count As Integer, SubscriptionRate As Integer, RequestedDataType As String, UDP_port As Integer, regex As String)

            Me.record_no = record_no
            Me.IPAddress = IPAddress
            Me.ParseType = ParseType
            Me.UDP_trust_count = UDP_trust_count
            Me.SubscriptionRate = SubscriptionRate
            Me.RequestedDataType = RequestedDataType
            If StrCompany_id = "5087" Then
                Me.StringStart = 2
                Me.StringLength = 7
            Else
                Me.StringStart = 0
                Me.StringLength = 0
            End If
            Me.Value = Nothing
            Me.TimeStamp = DateTime.MinValue
            Me.LatestSubscription = Now
            ' The clamp changes the argument, not the field, so the recent-value queue gets a
            ' MaxSize of at least 1; for example, a trust count of 0 still gives MaxSize 1.
            If UDP_trust_count < 1 Then UDP_trust_count = 1
            If SubscriptionRate < 0 Then SubscriptionRate = 0
            queueRecentValues = New SingleQueue(Of Object)
            queueRecentValues.MaxSize = UDP_trust_count
            If ParseType Is Nothing Then Me.ParseType = "ascii"
            Me.FirstTime = True
            Me.UDP_Port = UDP_port
            ' An empty regex, or one equal to the default pattern, keeps the default pattern and
            ' its group-1 extraction. Any other pattern makes AddValue convert the whole match
            ' instead.
            If Not String.IsNullOrEmpty(regex) Then
                If Not regex = ParseRegEx Then
                    ParseRegEx = regex
                    UseCustomRegex = True
                End If
            End If
        End Sub

        ''' <summary>
        ''' Equality is by record_no, so an Integer, another subscription or a removal marker all
        ''' match. A removal marker is caught by the UDPSubscriptionValue branch because it inherits
        ''' that type. List.Remove in PerformSubscriptionRemoval relies on this: a removal for
        ''' record 42 removes the first entry in that list whose record_no is 42.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf (obj) Is Integer Then
                Return CInt(obj) = record_no
            ElseIf TypeOf (obj) Is UDPSubscriptionValue Then
                Return DirectCast(obj, UDPSubscriptionValue).record_no = record_no
            ElseIf TypeOf (obj) Is UDPSubscriptionRemoval Then
                Return DirectCast(obj, UDPSubscriptionRemoval).record_no = record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function
        ''' <summary>
        ''' Decodes the bytes, extracts and converts the value, and queues it. Returns True only
        ''' when a new value has been confirmed and stored in Value and TimeStamp; the caller then
        ''' raises the change event.
        ''' </summary>
        Public Function AddValue(data As Byte()) As Boolean
            Dim strData As String
            If data Is Nothing Then
                strData = Nothing
            Else
                ' Unrecognised parse types fall back to ASCII. A Nothing ParseType was already
                ' replaced with "ascii" in the constructor.
                Select Case ParseType.ToLower
                    Case "ascii"
                        strData = Text.ASCIIEncoding.ASCII.GetString(data)
                    Case "unicode"
                        strData = Text.UnicodeEncoding.Unicode.GetString(data)
                    Case "utf8"
                        strData = Text.UTF8Encoding.UTF8.GetString(data)
                    Case Else
                        'Invalid parseType
                        strData = Text.ASCIIEncoding.ASCII.GetString(data)
                End Select
            End If
            ' If the pattern does not match or the conversion fails, toBeAdded stays Nothing and
            ' is not queued, but the confirmation checks below still run on the values already
            ' queued.
            Dim toBeAdded As Object = Nothing
            'Check if a REGEX has been provided - and parse the message
            If Not String.IsNullOrEmpty(ParseRegEx) Then
                Dim parser As Regex = New Regex(ParseRegEx)
                Dim m As Match = parser.Match(strData)
                If m.Success Then
                    ' With the default pattern only capture group 1 is converted. A custom pattern
                    ' has no agreed group, so its whole match is used.
                    If UseCustomRegex Then
                        toBeAdded = GetRequestedDataType(m.Value)
                    Else
                        toBeAdded = GetRequestedDataType(m.Groups(1).Value)
                    End If
                End If
            Else
                'Parse the message
                If StringStart <= 0 And StringLength <= 0 Then
                    toBeAdded = GetRequestedDataType(strData)
                Else
                    toBeAdded = GetRequestedDataType(strData.Substring(StringStart, StringLength))
                End If
            End If
            If toBeAdded IsNot Nothing Then queueRecentValues.AddValue(toBeAdded)
            'Based on the amount of trusted messages required - the queue is filled, and ready for
            'Decide if a value can be confirmed
            If Now < LatestSubscription.AddMilliseconds(SubscriptionRate) Then
                Return False
            ElseIf queueRecentValues.Count < UDP_trust_count Then
                Return False
            ElseIf ValueChanged() Then
                Value = toBeAdded
                TimeStamp = Now
                LatestSubscription = Now
                Return True
            Else
                Return False
            End If
        End Function
        ''' <summary>
        ''' Maps the extracted text to the requested type. Unknown type names, and any exception
        ''' thrown while converting, give Nothing. "date" requires exactly yyyy-MM-dd HH:mm:ss in
        ''' the invariant culture.
        ''' </summary>
        Private Function GetRequestedDataType(strParsed As String) As Object
            Try
                Select Case RequestedDataType.ToLower
                    ' default, blob and bstr pass the text through unchanged.
                    Case "default" : Return strParsed
                    Case "blob" : Return strParsed
                    Case "bstr" : Return strParsed
                    Case "bool" : Return Boolean.Parse(strParsed)
                    Case "date" : Return DateTime.ParseExact(strParsed, "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                    Case "decimal" : Return StringToDouble(strParsed)
                    ' CInt rounds half to even, so 2.5 gives 2 and 3.5 gives 4. Values outside the
                    ' Int32 range overflow and yield Nothing; i8 is read as 64 bits.
                    Case "int" : Return CInt(StringToDouble(strParsed))
                    Case "i1" : Return CInt(StringToDouble(strParsed))
                    Case "i2" : Return CInt(StringToDouble(strParsed))
                    Case "i4" : Return CInt(StringToDouble(strParsed))
                    Case "i8" : Return CLng(StringToDouble(strParsed))
                    ' CUInt overflows, yielding Nothing, for values that round below zero or above
                    ' UInt32.MaxValue; ui8 is read as 64 bits.
                    Case "uint" : Return CUInt(StringToDouble(strParsed))
                    Case "ui1" : Return CUInt(StringToDouble(strParsed))
                    Case "ui2" : Return CUInt(StringToDouble(strParsed))
                    Case "ui4" : Return CUInt(StringToDouble(strParsed))
                    Case "ui8" : Return CULng(StringToDouble(strParsed))
                End Select
            Catch ex As Exception
                Return Nothing
            End Try
            Return Nothing
        End Function
        ''' <summary>
        ''' True only when every queued value equals the first one and, after the first
        ''' confirmation, that common value differs from the current Value. FirstTime lets the first
        ''' agreeing set be confirmed even if it equals Value. For example, with Value 4: {5,5,5}
        ''' gives True, {5,5,4} gives False, and {4,4,4} gives False once FirstTime is cleared.
        ''' </summary>
        Private Function ValueChanged() As Boolean
            Dim objects As Object() = queueRecentValues.ToArray
            If objects Is Nothing Then
                Return False
            ElseIf objects.Length < 1 Then
                Return False
            Else
                Dim latest As Object = objects(0)
                For Each O As Object In objects
                    If (Not O = latest) Or (O = Value And Not FirstTime) Then
                        Return False
                    End If
                Next
                FirstTime = False
                Return True
            End If
        End Function
    End Class
    ''' <summary>
    ''' Owns at most one receive thread for one local port. Each run of the thread handles exactly
    ''' one datagram.
    ''' </summary>
    Private Class PortListener
        Public Port As Integer
        Private threadT As System.Threading.Thread
        Public Sub New(port As Integer)
            Me.Port = port
        End Sub

        Public Function IsListening() As Boolean
            ' threadT is cleared at the end of UdpListen, so this turns False after each datagram
            ' or failure, and StartListening can then start a fresh thread.
            Return Not (threadT Is Nothing)
        End Function
        Public Sub StartListening()
            If IsListening() Then Return
            threadT = New System.Threading.Thread(AddressOf UdpListen)
            ' A background thread does not keep the process alive while it is blocked in Receive.
            threadT.IsBackground = True
            threadT.Start()
        End Sub

        Public Delegate Sub ListenCompleteEventHandler(pj As UDPPacket)
        Public Event ListenComplete As ListenCompleteEventHandler
        Public Delegate Sub LoggValueEventHandler(message As String)
        Public Event LoggValue As LoggValueEventHandler
        Public Sub UdpListen()
            Dim receiver As Net.Sockets.UdpClient = Nothing
            Try
                ' A new socket is bound on every run and closed in Finally, so the port is
                ' released between datagrams. A bind failure is reported through LoggValue and the
                ' thread ends.
                receiver = New Net.Sockets.UdpClient(Port)
                Dim endPoint As IPEndPoint = New Net.IPEndPoint(IPAddress.Any, Port)
                ' Receive blocks until one datagram arrives and overwrites endPoint with the
                ' sender's address. The packet pairs that sender IP with the local port, which
                ' matches the "IP:port" subscription keys.
                Dim receivedData As Byte() = receiver.Receive(endPoint)
                Dim pj As UDPPacket = New UDPPacket(endPoint.Address.ToString, Port, receivedData)
                ' Raised on this listener thread. The manager's handler only enqueues the packet.
                RaiseEvent ListenComplete(pj)
            Catch ex As Exception
                RaiseEvent LoggValue("Exception occured in UDPSubscriptionManager - UdpListen, message: " & ex.Message)
            Finally
                Try
                    If Not receiver Is Nothing Then receiver.Close()
                Catch ex As Exception
                    'Unable to close the UDP listener
                    RaiseEvent LoggValue("Exception in UDPSubscriptionManager - bgwSubscriber_DoWork, Unable to close listener. Message: " & ex.Message)
                End Try

            End Try
            threadT = Nothing
        End Sub
    End Class
    Private Class UDPPacket
        Public IPAddress As String
        Public Port As Integer
        Public data As Byte()
        Public Sub New(IPAddress As String, Port As Integer, data As Byte())
            Me.IPAddress = IPAddress
            Me.Port = Port
            Me.data = data
        End Sub
    End Class

    ''' <summary>
    ''' Marker queued for removal. Only IPAddress, UDP_Port and record_no are read by
    ''' PerformSubscriptionRemoval; the other constructor arguments are fixed values.
    ''' </summary>
    Private Class UDPSubscriptionRemoval
        Inherits UDPSubscriptionValue
        Public Sub New(IPAddress As String, record_no As Integer, UDP_Port As Integer)
            MyBase.New(record_no, IPAddress, "ascii", 1, 1, "default", UDP_Port, "")
        End Sub
    End Class
    Public Delegate Sub LoggValueEventHandler(loggText As String)
    Public Event LoggValue As LoggValueEventHandler
    Public Delegate Sub ProcessValueChangeEventHandler(updatedItem As ProcessValueChangeEventArgs)
    Public Event ProcessValueChange As ProcessValueChangeEventHandler

    ''' <summary>
    ''' The key is "IP:port", so every list holds subscriptions for one sender on one local port.
    ''' Changes happen only on the subscriber worker thread, under the lock.
    ''' </summary>
    Private dictSubscriptions As Dictionary(Of String, List(Of UDPSubscriptionValue)) = New Dictionary(Of String, List(Of UDPSubscriptionValue))
    ''' <summary>
    ''' Additions and removals queued by the public methods under the lock, and applied by the
    ''' subscriber worker on its next loop.
    ''' </summary>
    Private lstNewSubscriptions As List(Of UDPSubscriptionValue) = New List(Of UDPSubscriptionValue)()
    Private lstPendingRemovalSubscriptions As List(Of UDPSubscriptionRemoval) = New List(Of UDPSubscriptionRemoval)
    Private ReadOnly objSubscriptionLock As Object = New Object
    Private bgwSubscriber As BackgroundWorker = New BackgroundWorker
    Private tmrSubscriber As Timer = New Timer
    Private bgwUdp_worker As BackgroundWorker = New BackgroundWorker
    Private tmrUdp_timer As Timer = New Timer
    Private dtLatest_run As DateTime
    Private intSearch_rate As Integer = 500
    Private intPort As Integer = 5180
    ''' <summary>
    ''' Incremented for each added subscription, and decremented for each removal whose key exists.
    ''' </summary>
    Public intSubscriptionCount As Integer = 0
    Private strLast_message As String
    Public ReadOnly Property PacketQueueSize() As Integer
        Get
            Return queueUdpPackets.Count
        End Get
    End Property
    Public ReadOnly Property Last_message_time() As DateTime
        Get
            Return dtLast_message_time
        End Get
    End Property
    Public ReadOnly Property Last_message() As String
        Get
            Return strLast_message
        End Get
    End Property
    Private dtLast_message_time As DateTime
    ''' <summary>
    ''' Filled from every listener thread and drained by PerformSubscription; MaxSize is set to
    ''' 10000 in the constructor.
    ''' </summary>
    Private queueUdpPackets As SingleQueue(Of UDPPacket) = New SingleQueue(Of UDPPacket)
    Public Logg_received_values As Boolean

    Public ReadOnly Property Port As Integer
        Get
            Return intPort
        End Get
    End Property

    Public ReadOnly Property Latest_run As DateTime
        Get
            Return dtLatest_run
        End Get
    End Property
    Public ReadOnly Property Search_Rate As Integer
        Get
            Return intSearch_rate
        End Get
    End Property
    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return intSubscriptionCount
        End Get
    End Property
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property
    Public ReadOnly Property Started As Boolean
        Get
            Return tmrSubscriber.Enabled
        End Get
    End Property
    ''' <summary>
    ''' Wires the workers to their handlers. The subscriber timer ticks every 500 ms and the UDP
    ''' timer every 100 ms; each tick restarts its worker if it is not busy.
    ''' </summary>
    Public Sub New()
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = intSearch_rate
        tmrUdp_timer.Interval = 100
        queueUdpPackets.MaxSize = 10000
        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
        AddHandler bgwUdp_worker.DoWork, AddressOf bgwUdp_worker_DoWork
        AddHandler tmrUdp_timer.Tick, AddressOf tmrUdp_timer_Tick
        Me.Logg_received_values = False
    End Sub
    ''' <summary>
    ''' The subscriber starts at once. After that, the timers restart either worker whenever it has
    ''' stopped.
    ''' </summary>
    Public Sub StartManager()
        StartSubscriber()
        tmrUdp_timer.Enabled = True
        tmrSubscriber.Enabled = True
    End Sub
    ''' <summary>
    ''' With the timers off, neither worker is restarted. The subscriber loop exits at its next
    ''' CancellationPending check. The UDP worker has no cancellation and runs while lstPorts is
    ''' non-empty, and a listener already blocked in Receive stays there until a datagram arrives.
    ''' </summary>
    Public Sub StopManager()
        Me.tmrSubscriber.Enabled = False
        Me.tmrUdp_timer.Enabled = False
        If bgwSubscriber.IsBusy Then Me.bgwSubscriber.CancelAsync()
    End Sub
    Private Sub StartSubscriber()
        Try
            If Not bgwSubscriber.IsBusy Then bgwSubscriber.RunWorkerAsync()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in UDPSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' A UDP_port of 0 or less falls back to intPort (5180). Record_no must be positive, or an
    ''' exception is thrown.
    ''' </summary>
    Public Sub SubscribeValue(Record_no As Integer, IPAddress As String, ParseType As String, UDP_Trust_count As Integer, SubscriptionRate As Integer, Requested_data_type As String, UDP_port As Integer, regex As String)
        Dim chosen_port As Integer = Me.Port
        If UDP_port > 0 Then
            chosen_port = UDP_port
            RaiseEvent LoggValue("UDP port is supplied, value: " & chosen_port)
        Else
            RaiseEvent LoggValue("UDP port is not supplied, using default value: " & chosen_port)
        End If
        If Record_no <= 0 OrElse chosen_port < 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with IPAddress: " & IPAddress & " and Port: " & chosen_port)
        Else
            SyncLock objSubscriptionLock
                lstNewSubscriptions.Add(New UDPSubscriptionValue(Record_no, IPAddress, ParseType, UDP_Trust_count, SubscriptionRate, Requested_data_type, chosen_port, regex))
                ' This makes the call a replacement. RemoveSubscription scans only the applied
                ' subscriptions, not lstNewSubscriptions, so it queues removal of any existing
                ' entry with this number. Because the worker applies removals before additions,
                ' the new entry survives; resubscribing record 7 with another IP replaces the old
                ' record 7.
                Me.RemoveSubscription(Record_no)
            End SyncLock
        End If
    End Sub
    ''' <summary>
    ''' Only queues removals. A subscription still waiting in lstNewSubscriptions is not matched.
    ''' </summary>
    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock objSubscriptionLock
            For Each kvp_subscription As KeyValuePair(Of String, List(Of UDPSubscriptionValue)) In dictSubscriptions
                For Each subVal As UDPSubscriptionValue In kvp_subscription.Value
                    If subVal.record_no = Record_no Then lstPendingRemovalSubscriptions.Add(New UDPSubscriptionRemoval(subVal.IPAddress, subVal.record_no, subVal.UDP_Port))
                Next
            Next
        End SyncLock
    End Sub
    ''' <summary>
    ''' Called by the subscriber worker while it holds objSubscriptionLock.
    ''' </summary>
    Private Sub PerformSubscriptionRemoval()
        If Not lstPendingRemovalSubscriptions.Count > 0 Then Return
        Dim affected_ports As List(Of Integer) = New List(Of Integer)
        For Each removal As UDPSubscriptionRemoval In lstPendingRemovalSubscriptions
            If dictSubscriptions.ContainsKey(removal.IPAddress & ":" & removal.UDP_Port) Then
                ' Remove matches by record_no through Equals. A list that becomes empty stays in
                ' the dictionary.
                dictSubscriptions(removal.IPAddress & ":" & removal.UDP_Port).Remove(removal)
                Me.intSubscriptionCount -= 1
                If Not affected_ports.Contains(removal.UDP_Port) Then affected_ports.Add(removal.UDP_Port)
            End If
        Next
        lstPendingRemovalSubscriptions.Clear()
        ' All entries under one key share its port, so the first element shows whether the port is
        ' still in use. Ports left in affected_ports no longer have a subscription, and dropping
        ' them from lstPorts stops their listener from being restarted.
        For Each kvp As KeyValuePair(Of String, List(Of UDPSubscriptionValue)) In dictSubscriptions
            If kvp.Value IsNot Nothing AndAlso kvp.Value.Count > 0 AndAlso affected_ports.Contains(kvp.Value(0).UDP_Port) Then affected_ports.Remove(kvp.Value(0).UDP_Port)
        Next
        If affected_ports.Count > 0 Then
            For Each port As Int32 In affected_ports
                If lstPorts.Contains(port) Then lstPorts.Remove(port)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Registering the port in lstPorts is what makes the UDP worker start a listener for it.
    ''' </summary>
    Private Sub PerformAddingOfSubscription()
        If lstNewSubscriptions.Count > 0 Then
            For i As Integer = 0 To lstNewSubscriptions.Count - 1
                If Not dictSubscriptions.ContainsKey(lstNewSubscriptions(i).IPAddress & ":" & lstNewSubscriptions(i).UDP_Port) Then
                    Dim lstVal As List(Of UDPSubscriptionValue) = New List(Of UDPSubscriptionValue)
                    lstVal.Add(lstNewSubscriptions(i))
                    dictSubscriptions.Add(lstNewSubscriptions(i).IPAddress & ":" & lstNewSubscriptions(i).UDP_Port, lstVal)
                    Me.intSubscriptionCount += 1
                Else
                    dictSubscriptions(lstNewSubscriptions(i).IPAddress & ":" & lstNewSubscriptions(i).UDP_Port).Add(lstNewSubscriptions(i))
                    Me.intSubscriptionCount += 1
                End If
                If Not lstPorts.Contains(lstNewSubscriptions(i).UDP_Port) Then
                    lstPorts.Add(lstNewSubscriptions(i).UDP_Port)
                End If
            Next
        End If
        lstNewSubscriptions.Clear()
    End Sub
    ''' <summary>
    ''' Runs on the subscriber thread outside the lock. dictSubscriptions is changed only on this
    ''' same thread, in the locked steps just before this call.
    ''' </summary>
    Private Sub PerformSubscription()
        Try
            If queueUdpPackets.Count > 0 Then
                ' Drains the queue until Pop yields Nothing. Packets from a sender and port with
                ' no subscription are discarded.
                Dim packet As UDPPacket = queueUdpPackets.Pop()
                While Not packet Is Nothing
                    If dictSubscriptions.ContainsKey(packet.IPAddress & ":" & packet.Port) Then
                        For Each sub_val As UDPSubscriptionValue In dictSubscriptions(packet.IPAddress & ":" & packet.Port)
                            ' Every confirmed value is reported with Good quality and the
                            ' subscription's TimeStamp.
                            If sub_val.AddValue(packet.data) Then RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(sub_val.record_no, New ValueTimestampQuality(sub_val.Value, sub_val.TimeStamp, OpcLabs.BaseLib.OpcCom.OpcQuality.Good)))
                        Next
                    End If
                    packet = queueUdpPackets.Pop()
                End While
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in UDPSubscriptionManager - PerformSubscription, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Set one hour in the past so that the first address-in-use message is logged.
    ''' </summary>
    Dim dtLastUDPSubscriptionManagerLogg As DateTime = Now.AddHours(-1)
    Private Sub bgwSubscriber_DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            ' Loops about every 100 ms until cancelled. If an exception ends the loop, the 500 ms
            ' timer starts the worker again.
            While Not bgwSubscriber.CancellationPending
                SyncLock objSubscriptionLock
                    PerformSubscriptionRemoval()
                    PerformAddingOfSubscription()
                End SyncLock
                PerformSubscription()
                Threading.Thread.Sleep(100)
            End While
        Catch ex As Exception
            Dim doLogg As Boolean = True
            Try
                ' Address-in-use messages are logged at most once per hour; all other exceptions
                ' are always logged.
                If ex.Message.StartsWith("Only one usage of each socket address (protocol/network address/port) is normally") Then
                    If dtLastUDPSubscriptionManagerLogg > Now.AddHours(-1) Then
                        doLogg = False
                    Else
                        dtLastUDPSubscriptionManagerLogg = Now
                    End If
                End If
            Catch ex2 As Exception
            End Try
            If doLogg Then RaiseEvent LoggValue("Exception in UDPSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Handler for listener log events. Exceptions thrown by LoggValue handlers are discarded here,
    ''' so they do not end the listener thread.
    ''' </summary>
    Private Sub Logg(message As String)
        Try
            RaiseEvent LoggValue(message)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Polls every 10 ms. The loop ends when lstPorts is empty, and the 100 ms timer restarts it
    ''' after ports appear again.
    ''' </summary>
    Private Sub bgwUdp_worker_DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            While lstPorts.Count > 0
                Dim arrPorts As Int32()
                SyncLock objSubscriptionLock
                    ' Copied under the lock because the subscriber thread adds and removes ports
                    ' in lstPorts.
                    arrPorts = lstPorts.ToArray()
                End SyncLock
                For Each port As Int32 In arrPorts
                    If Not dictThreadedListeners.ContainsKey(port) Then
                        Dim newListener As PortListener = New PortListener(port)
                        AddHandler newListener.ListenComplete, AddressOf AddListenerValue
                        AddHandler newListener.LoggValue, AddressOf Logg
                        dictThreadedListeners.Add(port, newListener)
                    End If
                    ' Returns at once if the port's thread is still alive. Each port is therefore
                    ' re-armed within about 10 ms after every datagram.
                    dictThreadedListeners(port).StartListening()
                Next
                Threading.Thread.Sleep(10)
            End While
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in UDPSubscriptionManager - bgwUdp_worker_DoWork, message: " & ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Runs on a listener thread. A failure to enqueue is discarded.
    ''' </summary>
    Private Sub AddListenerValue(packet As UDPPacket)
        Try
            queueUdpPackets.addValue(packet)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Records when the subscriber loop last ended, exposed through Latest_run.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in UDPSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
    Private Sub tmrSubscription_Tick(ByVal myObject As System.Object, ByVal myEventArgs As System.EventArgs)
        StartSubscriber()
    End Sub
    ''' <summary>
    ''' Listeners are never removed. Dropping a port from lstPorts only stops them from being
    ''' restarted.
    ''' </summary>
    Private dictThreadedListeners As Dictionary(Of Int32, PortListener) = New Dictionary(Of Integer, PortListener)
    Private lstPorts As List(Of Int32) = New List(Of Int32)
    Private Sub tmrUdp_timer_Tick(ByVal myObject As System.Object, ByVal myEventArgs As System.EventArgs)
        Try
            If Not bgwUdp_worker.IsBusy Then bgwUdp_worker.RunWorkerAsync()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in UDPSubscriptionManager - tmrUdp_time_Tick, message: " & ex.Message)
        End Try
    End Sub
End Class
