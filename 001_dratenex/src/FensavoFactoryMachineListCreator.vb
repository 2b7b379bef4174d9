''' <summary>
''' Creates a new ucMachineList on each call, passing on the single flag given to the constructor.
''' </summary>
Public Class FensavoFactoryMachineListCreator
    Implements IFensavoUserControlCreator

    Private bolSF36_active As Boolean = False
    Public Sub New(ByVal pbolSF36_active As Boolean)


        bolSF36_active = pbolSF36_active

    End Sub

    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Return New ucMachineList(bolSF36_active)

    End Function
End Class
