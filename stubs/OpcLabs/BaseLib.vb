' Stand-in for OpcLabs QuickOPC, OpcLabs.BaseLib: operation results, user identity and the OPC
' quality constant that dratenex uses. No OPC server is reached here: see EasyDAClient and
' EasyUAClient.

Namespace OpcLabs.BaseLib.OperationModel

    Public Class OperationResult
        Public ReadOnly Property Exception As Exception

        Public Sub New()
        End Sub

        Public Sub New(exception As Exception)
            Me.Exception = exception
        End Sub

        Public ReadOnly Property Succeeded As Boolean
            Get
                Return Exception Is Nothing
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return If(Succeeded, "Success", "Failure: " & Exception.Message)
        End Function
    End Class

    Public Class ValueResult
        Inherits OperationResult
        Private ReadOnly _value As Object

        Public Sub New(exception As Exception)
            MyBase.New(exception)
        End Sub

        ' A failed result has no value: reading it throws the result's exception.
        Public ReadOnly Property Value As Object
            Get
                If Not Succeeded Then Throw Exception
                Return _value
            End Get
        End Property
    End Class

End Namespace

Namespace OpcLabs.BaseLib.IdentityModel.User

    Public Class UserIdentity
        Public ReadOnly Property UserName As String
        Public ReadOnly Property Password As String

        Private Sub New(userName As String, password As String)
            Me.UserName = userName
            Me.Password = password
        End Sub

        Public Shared Function CreateUserNameIdentity(userName As String, password As String) As UserIdentity
            Return New UserIdentity(userName, password)
        End Function
    End Class

End Namespace

Namespace OpcLabs.BaseLib.OpcCom

    Public Enum OpcQuality As Short
        Good = 192
    End Enum

End Namespace
