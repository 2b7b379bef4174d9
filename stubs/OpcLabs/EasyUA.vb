' Stand-in for OpcLabs QuickOPC OPC UA client (EasyUAClient and its descriptor, argument, result
' and event-args types as dratenex uses them). No OPC UA server is reachable here: reads give a
' failed result with no value, writes and monitored-item subscriptions are accepted and do
' nothing, so DataChangeNotification never fires.
Imports OpcLabs.BaseLib.IdentityModel.User
Imports OpcLabs.BaseLib.OperationModel
Imports OpcLabs.EasyOpc.UA.OperationModel

Namespace OpcLabs.EasyOpc.UA

    Public Class UAEndpointDescriptor
        Public Property Url As String
        Public Property UserIdentity As UserIdentity

        Public Sub New(url As String)
            Me.Url = url
        End Sub

        Public Shared Widening Operator CType(url As String) As UAEndpointDescriptor
            Return New UAEndpointDescriptor(url)
        End Operator

        Public Overrides Function ToString() As String
            Return Url
        End Function
    End Class

    Public Class UANodeDescriptor
        Public Property NodeId As String

        Public Sub New(nodeId As String)
            Me.NodeId = nodeId
        End Sub

        Public Shared Widening Operator CType(nodeId As String) As UANodeDescriptor
            Return New UANodeDescriptor(nodeId)
        End Operator

        Public Overrides Function ToString() As String
            Return NodeId
        End Function
    End Class

    Public Class UAAttributeData
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class UADataValue
        Inherits UAAttributeData

        Public Sub New()
        End Sub

        Public Sub New(value As Object)
            MyBase.New(value)
        End Sub
    End Class

    Public Class UACertificateAcceptancePolicy
        Public ReadOnly Property TrustedEndpointUrlStrings As New List(Of String)
    End Class

    Public Class UAEngineParameters
        Public ReadOnly Property CertificateAcceptancePolicy As New UACertificateAcceptancePolicy
    End Class

    Public Class UASharedParameters
        Public ReadOnly Property EngineParameters As New UAEngineParameters
    End Class

    Public Class EasyUAClient
        Public Shared ReadOnly Property SharedParameters As New UASharedParameters

        Public Event DataChangeNotification As EventHandler(Of EasyUADataChangeNotificationEventArgs)

        Private nextHandle As Integer = 0

        Private Shared Function NoServer(arguments As UANodeArguments) As Exception
            Return New InvalidOperationException("OPC UA endpoint " & arguments.EndpointDescriptor.ToString() & " is not reachable: no OPC UA server is available to this build.")
        End Function

        Public Function ReadMultiple(argumentsArray As UAReadArguments()) As UAAttributeDataResult()
            Return argumentsArray.Select(Function(a) New UAAttributeDataResult(NoServer(a))).ToArray()
        End Function

        Public Function WriteMultiple(argumentsArray As UAWriteArguments()) As UAWriteResult()
            Return argumentsArray.Select(Function(a) New UAWriteResult()).ToArray()
        End Function

        Public Function SubscribeMonitoredItem(arguments As EasyUAMonitoredItemArguments) As Integer
            Return Threading.Interlocked.Increment(nextHandle)
        End Function

        Public Sub UnsubscribeMonitoredItem(handle As Integer)
        End Sub
    End Class

End Namespace

Namespace OpcLabs.EasyOpc.UA.OperationModel

    Public Class UANodeArguments
        Public Property EndpointDescriptor As UAEndpointDescriptor
        Public Property NodeDescriptor As UANodeDescriptor
        Public Property State As Object

        Public Sub New(endpointDescriptor As UAEndpointDescriptor, nodeDescriptor As UANodeDescriptor)
            Me.EndpointDescriptor = endpointDescriptor
            Me.NodeDescriptor = nodeDescriptor
        End Sub
    End Class

    Public Class UAAttributeArguments
        Inherits UANodeArguments

        Public Sub New(endpointDescriptor As UAEndpointDescriptor, nodeDescriptor As UANodeDescriptor)
            MyBase.New(endpointDescriptor, nodeDescriptor)
        End Sub
    End Class

    Public Class UAReadArguments
        Inherits UAAttributeArguments

        Public Sub New(endpointDescriptor As UAEndpointDescriptor, nodeDescriptor As UANodeDescriptor)
            MyBase.New(endpointDescriptor, nodeDescriptor)
        End Sub
    End Class

    Public Class UAWriteValueArguments
        Inherits UAAttributeArguments

        Public Sub New(endpointDescriptor As UAEndpointDescriptor, nodeDescriptor As UANodeDescriptor)
            MyBase.New(endpointDescriptor, nodeDescriptor)
        End Sub
    End Class

    Public Class UAWriteArguments
        Inherits UAAttributeArguments
        Public Property AttributeData As UAAttributeData

        Public Sub New(attributeArguments As UAAttributeArguments)
            MyBase.New(attributeArguments.EndpointDescriptor, attributeArguments.NodeDescriptor)
            AttributeData = New UADataValue()
        End Sub

        Public Sub New(endpointDescriptor As UAEndpointDescriptor, nodeDescriptor As UANodeDescriptor, attributeData As UAAttributeData)
            MyBase.New(endpointDescriptor, nodeDescriptor)
            Me.AttributeData = attributeData
        End Sub
    End Class

    Public Class EasyUAMonitoredItemArguments
        Inherits UAAttributeArguments
        Public Property SamplingInterval As Integer

        Public Sub New(state As Object, endpointDescriptor As UAEndpointDescriptor, nodeDescriptor As UANodeDescriptor, samplingInterval As Integer)
            MyBase.New(endpointDescriptor, nodeDescriptor)
            Me.State = state
            Me.SamplingInterval = samplingInterval
        End Sub
    End Class

    Public Class UAAttributeDataResult
        Inherits OperationResult
        Private ReadOnly _attributeData As UAAttributeData

        Public Sub New(exception As Exception)
            MyBase.New(exception)
        End Sub

        ' A failed result has no data: reading it throws the result's exception.
        Public ReadOnly Property AttributeData As UAAttributeData
            Get
                If Not Succeeded Then Throw Exception
                Return _attributeData
            End Get
        End Property
    End Class

    Public Class UAWriteResult
        Inherits OperationResult
    End Class

    Public Class EasyUADataChangeNotificationEventArgs
        Inherits EventArgs
        Public Property Arguments As EasyUAMonitoredItemArguments
        Public Property AttributeData As UAAttributeData
        Public Property Exception As Exception

        Public ReadOnly Property Succeeded As Boolean
            Get
                Return Exception Is Nothing
            End Get
        End Property
    End Class

End Namespace
