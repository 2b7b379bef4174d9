' Subscribes OPC UA monitored items for record numbers and forwards their data changes as
' ProcessValueChange events. Each record number is passed to the client as the monitored item's
' state and read back in the notification handler. A dictionary maps the handles returned by the
' client to record numbers, which is used for SubscriptionCount and RemoveSubscription.
' StartManager and StopManager only attach and detach the notification handler, so subscriptions
' made while stopped stay active in the client but nothing is forwarded.
Imports System.ComponentModel
Imports OpcLabs.BaseLib.IdentityModel.User
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.OperationModel

Public Class OPCUASubscriptionManager
    Public Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(ByVal loggText As String)


    Private EasyUA As New EasyUAClient
    Private bolRunning As Boolean = False
    Private dictMonitored_handler_record_no As New Dictionary(Of Integer, Integer)

    Public ReadOnly Property SubscriptionCount() As Integer
        Get
            Return dictMonitored_handler_record_no.Count
        End Get
    End Property

    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bolRunning
        End Get
    End Property


#Region "Public: Start, Stop and SubscribeDevice"

    Public Sub StartManager()
        AddHandler EasyUA.DataChangeNotification, AddressOf Client_DataChangeNotification

        bolRunning = True

    End Sub


    Public Sub StopManager()
        RemoveHandler EasyUA.DataChangeNotification, AddressOf Client_DataChangeNotification

        bolRunning = False
    End Sub

    ''' <summary>
    ''' Requires a positive record number and rate. The endpoint is added to the shared certificate
    ''' acceptance list, which applies to every EasyUAClient in the process and is never removed.
    ''' </summary>
    Public Sub SubscribeValue(ByVal Record_no As Integer, ByVal SubscriptionRate As Integer, ByVal EndPointDescriptor As String, ByVal NodeDescriptor As String, ByVal UserName As String, ByVal Password As String)
        If Record_no <= 0 Or SubscriptionRate <= 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & ". SubscriptionRate = " & SubscriptionRate)
        End If

        'add to certificate acceptance policy since server is self signed
        If Not EasyUAClient.SharedParameters.EngineParameters.CertificateAcceptancePolicy.TrustedEndpointUrlStrings.Contains(EndPointDescriptor) Then
            EasyUAClient.SharedParameters.EngineParameters.CertificateAcceptancePolicy.TrustedEndpointUrlStrings.Add(EndPointDescriptor)
        End If

        Dim _endpointDescriptor As New UAEndpointDescriptor(EndPointDescriptor)
        If Not String.IsNullOrEmpty(UserName) Then
            _endpointDescriptor.UserIdentity = UserIdentity.CreateUserNameIdentity(UserName, Password)
        End If
        Dim _nodeDescriptor As New UANodeDescriptor(NodeDescriptor)

        ' Record_no is the state object that Client_DataChangeNotification converts back with
        ' CInt, and SubscriptionRate is the requested sampling interval.
        Dim _argumentsList As New EasyUAMonitoredItemArguments(Record_no, _endpointDescriptor, _nodeDescriptor, SubscriptionRate)
        Dim handle As Integer = EasyUA.SubscribeMonitoredItem(_argumentsList)
        ' If the client returns a handle that is already known, the new record number replaces the
        ' old mapping.
        If Not dictMonitored_handler_record_no.ContainsKey(handle) Then
            dictMonitored_handler_record_no.Add(handle, Record_no)
        Else
            dictMonitored_handler_record_no(handle) = Record_no
        End If

        Logg("OPCUASubscriptionManager - Subscribed to " & EndPointDescriptor & " and " & NodeDescriptor & ", handler: " & handle & ", UserName: " & UserName)


    End Sub

    ''' <summary>
    ''' Handles are collected first and removed after the loop, because removing entries from a
    ''' Dictionary while iterating over it throws. Every monitored item for the record is
    ''' unsubscribed, and an unknown record does nothing.
    ''' </summary>
    Public Sub RemoveSubscription(ByVal Record_no As Integer)

        Dim lstHandlers As New List(Of Integer)

        For Each handler_record In dictMonitored_handler_record_no
            If handler_record.Value = Record_no Then
                lstHandlers.Add(handler_record.Key)
                EasyUA.UnsubscribeMonitoredItem(handler_record.Key)

            End If
        Next

        For Each handler In lstHandlers
            If dictMonitored_handler_record_no.ContainsKey(handler) Then dictMonitored_handler_record_no.Remove(handler)
        Next
    End Sub

#End Region

#Region "Private EventHandlers"

    ''' <summary>
    ''' Failed notifications are dropped. The timestamp is the local time on receipt rather than any
    ''' time sent by the server, and quality is always 192.
    ''' </summary>
    Private Sub Client_DataChangeNotification(ByVal sender As Object, ByVal e As OpcLabs.EasyOpc.UA.OperationModel.EasyUADataChangeNotificationEventArgs)
        If e.Succeeded Then
            RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(CInt(e.Arguments.State), New ValueTimestampQuality(CType(e.AttributeData, UADataValue).Value, Now, 192)))
        End If

    End Sub

#End Region

    Private Sub Logg(ByVal text As String)
        RaiseEvent LoggValue(text)

    End Sub

End Class
