''' <summary>
''' Holds a speed and a machine id and gives each CreateUserControl call a new ucFactory_demo built
''' from them; the parameterless constructor uses speed 1 and an empty machine id.
''' </summary>
Public Class FensavoFactoryDemoCreator
    Implements IFensavoUserControlCreator

    Private speed As Integer
    Private machine_id As String


    Public Sub New(ByVal speed As Integer, ByVal machine_id As String)

        Me.speed = speed
        Me.machine_id = machine_id

    End Sub

    Public Sub New()
        speed = 1
        machine_id = ""
    End Sub

    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Dim ucFactory_demo1 As New ucFactory_demo(speed, machine_id)
        Return ucFactory_demo1

    End Function
End Class
