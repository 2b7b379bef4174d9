''' <summary>
''' Event data carrying the broker, subject and value of one received message.
''' </summary>
Public Class MqTTMessageReceived
    Inherits EventArgs

    Public Broker As MqTTBroker
    Public [Subject] As String
    Public Value As String

    Sub New(Broker As MqTTBroker, ByVal [subject] As String, ByVal value As String)
        Me.Broker = Broker
        Me.Subject = [subject]
        Me.Value = value
    End Sub

End Class
