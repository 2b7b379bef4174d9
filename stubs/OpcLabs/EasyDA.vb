' Stand-in for OpcLabs QuickOPC classic OPC Data Access client (EasyDAClient and its descriptor,
' argument, result and event-args types as dratenex uses them). OPC servers are devices' software
' and none is reachable here: reads give no value and a failed result (or throw, for ReadItem),
' writes and subscriptions are accepted and do nothing, so ItemChanged never fires.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports OpcLabs.BaseLib.OpcCom
Imports OpcLabs.BaseLib.OperationModel
Imports OpcLabs.EasyOpc.DataAccess.OperationModel

Namespace OpcLabs.EasyOpc

    Public Class ServerDescriptor
        Public Property MachineName As String = ""
        Public Property ServerClass As String = ""

        Public Sub New()
        End Sub

        Public Sub New(machineName As String, serverClass As String)
            Me.MachineName = machineName
            Me.ServerClass = serverClass
        End Sub

        Public Overrides Function ToString() As String
            Return MachineName & "|" & ServerClass
        End Function
    End Class

End Namespace

Namespace OpcLabs.EasyOpc.DataAccess

    Public Class DANodeDescriptor
        Public Property ItemId As String

        Public Sub New(itemId As String)
            Me.ItemId = itemId
        End Sub

        Public Overrides Function ToString() As String
            Return ItemId
        End Function
    End Class

    Public Class DAItemDescriptor
        Inherits DANodeDescriptor

        Public Sub New(itemId As String)
            MyBase.New(itemId)
        End Sub

        ' The data type the item's value is asked for in; kept, no server converts it.
        Public Property RequestedDataType As System.Runtime.InteropServices.VarEnum
    End Class

    Public Class DAQuality
        Public Shared ReadOnly Good As New DAQuality(OpcQuality.Good)

        Public Property InternalValue As Integer

        Public Sub New(internalValue As Integer)
            Me.InternalValue = internalValue
        End Sub
    End Class

    Public Class DAVtq
        Public Property Value As Object
        Public Property Timestamp As DateTime
        Public Property Quality As DAQuality

        Public Sub New()
        End Sub

        Public Sub New(value As Object, timestamp As DateTime, quality As DAQuality)
            Me.Value = value
            Me.Timestamp = timestamp
            Me.Quality = quality
        End Sub
    End Class

    Public Class DAGroupParameters
        Public Property RequestedUpdateRate As Integer

        Public Sub New(requestedUpdateRate As Integer)
            Me.RequestedUpdateRate = requestedUpdateRate
        End Sub
    End Class

    Public Class EasyDAClient
        Inherits Component

        Public Event ItemChanged As EventHandler(Of EasyDAItemChangedEventArgs)

        Private nextHandle As Integer = 0

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Friend Shared Function NoServer(server As ServerDescriptor) As Exception
            Return New InvalidOperationException("OPC server " & If(server Is Nothing, "", server.ToString()) & " is not reachable: no OPC Data Access server is available to this build.")
        End Function

        Public Function ReadMultipleItems(argumentsArray As DAReadItemArguments()) As DAVtqResult()
            Return argumentsArray.Select(Function(a) New DAVtqResult(NoServer(a.ServerDescriptor))).ToArray()
        End Function

        Public Function ReadMultipleItemValues(argumentsArray As DAReadItemArguments()) As ValueResult()
            Return argumentsArray.Select(Function(a) New ValueResult(NoServer(a.ServerDescriptor))).ToArray()
        End Function

        Public Function WriteMultipleItemValues(argumentsArray As DAItemValueArguments()) As OperationResult()
            Return argumentsArray.Select(Function(a) New OperationResult()).ToArray()
        End Function

        Public Function SubscribeMultipleItems(argumentsArray As DAItemGroupArguments()) As Integer()
            Return argumentsArray.Select(Function(a) Threading.Interlocked.Increment(nextHandle)).ToArray()
        End Function

        Public Sub UnsubscribeAllItems()
        End Sub

        Public Sub Reset()
        End Sub
    End Class

    Public Module IEasyDAClientExtension

        <Extension>
        Public Function ReadItem(client As EasyDAClient, serverDescriptor As ServerDescriptor, itemDescriptor As DAItemDescriptor) As DAVtq
            Throw EasyDAClient.NoServer(serverDescriptor)
        End Function

        <Extension>
        Public Sub WriteItemValue(client As EasyDAClient, serverDescriptor As ServerDescriptor, itemDescriptor As DAItemDescriptor, value As Object)
            client.WriteMultipleItemValues({New DAItemValueArguments(serverDescriptor, itemDescriptor, value)})
        End Sub

        <Extension>
        Public Function SubscribeItem(client As EasyDAClient, serverDescriptor As ServerDescriptor, itemDescriptor As DAItemDescriptor, groupParameters As DAGroupParameters, state As Object) As Integer
            Return client.SubscribeMultipleItems({New DAItemGroupArguments(serverDescriptor, itemDescriptor, groupParameters, state)})(0)
        End Function

        <Extension>
        Public Function SubscribeMultipleItems(client As EasyDAClient, argumentsArray As DAItemGroupArguments()) As Integer()
            Return client.SubscribeMultipleItems(argumentsArray)
        End Function
    End Module

End Namespace

Namespace OpcLabs.EasyOpc.DataAccess.OperationModel

    Public Class DAItemArguments
        Public Property ServerDescriptor As ServerDescriptor
        Public Property ItemDescriptor As DAItemDescriptor
        Public Property State As Object

        Public Sub New(serverDescriptor As ServerDescriptor, itemDescriptor As DAItemDescriptor, state As Object)
            Me.ServerDescriptor = serverDescriptor
            Me.ItemDescriptor = itemDescriptor
            Me.State = state
        End Sub
    End Class

    Public Class DAItemGroupArguments
        Inherits DAItemArguments
        Public Property GroupParameters As DAGroupParameters

        Public Sub New(serverDescriptor As ServerDescriptor, itemDescriptor As DAItemDescriptor, groupParameters As DAGroupParameters, state As Object)
            MyBase.New(serverDescriptor, itemDescriptor, state)
            Me.GroupParameters = groupParameters
        End Sub
    End Class

    Public Class DAReadItemArguments
        Inherits DAItemArguments
        Public Property ValueAge As Integer

        Public Sub New(machineName As String, serverClass As String, itemId As String, Optional valueAge As Integer = 0)
            MyBase.New(New ServerDescriptor(machineName, serverClass), New DAItemDescriptor(itemId), Nothing)
            Me.ValueAge = valueAge
        End Sub
    End Class

    Public Class DAItemValueArguments
        Inherits DAItemArguments
        Public Property Value As Object

        Public Sub New(machineName As String, serverClass As String, itemId As String, value As Object)
            Me.New(New ServerDescriptor(machineName, serverClass), New DAItemDescriptor(itemId), value)
        End Sub

        Public Sub New(serverDescriptor As ServerDescriptor, itemDescriptor As DAItemDescriptor, value As Object)
            MyBase.New(serverDescriptor, itemDescriptor, Nothing)
            Me.Value = value
        End Sub
    End Class

    Public Class DAVtqResult
        Inherits OperationResult
        Private ReadOnly _vtq As DAVtq

        Public Sub New(exception As Exception)
            MyBase.New(exception)
        End Sub

        ' A failed result has no value: reading it throws the result's exception.
        Public ReadOnly Property Vtq As DAVtq
            Get
                If Not Succeeded Then Throw Exception
                Return _vtq
            End Get
        End Property
    End Class

    Public Class EasyDAItemChangedEventArgs
        Inherits EventArgs
        Public Property Arguments As DAItemArguments
        Public Property Vtq As DAVtq
        Public Property Exception As Exception
    End Class

End Namespace
