''' <summary>
''' Returns a new ucTimeIntervallPicker on each call; there is no state to configure.
''' </summary>
Public Class FensavoFactoryTimeIntervallPicker
    Implements IFensavoUserControlCreator

    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Return New ucTimeIntervallPicker

    End Function
End Class
