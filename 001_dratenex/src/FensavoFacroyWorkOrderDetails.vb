''' <summary>
''' Builds a ucClientWorkOrderDetails on demand from the company id and key, machine id, card number
''' and card-history flag captured in the constructor, passing card_no before machine_id to
''' Initialize. Each call times construction plus initialisation with Now and logs the elapsed
''' milliseconds. The parameterless constructor sets only machine_id to an empty string, leaving the
''' other strings Nothing and the flag False.
''' </summary>
Public Class FensavoFacroyWorkOrderDetails
    Implements IFensavoUserControlCreator

    Private machine_id As String
    Private card_no As String
    Private generate_card_history As Boolean
    Private strCompany_id As String
    Private strCompany_key As String
    Public Sub New(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal generate_card_history As Boolean)
        Me.machine_id = machine_id
        Me.card_no = card_no
        Me.generate_card_history = generate_card_history
        Me.strCompany_id = strCompany_id
        Me.strCompany_key = strCompany_key
    End Sub

    Public Sub New()
        machine_id = ""
    End Sub
    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl
        Dim dtStart = Now
        Dim ucWorkOrderDetails As New ucClientWorkOrderDetails
        ucWorkOrderDetails.Initialize(Me.strCompany_id, Me.strCompany_key, card_no, machine_id, generate_card_history)

        Dim TimeElapsed2 As TimeSpan = Now - dtStart

        logg("FensavoFacroyWorkOrderDetails - CreateUserControl time: " & TimeElapsed2.TotalMilliseconds)

        Return ucWorkOrderDetails
    End Function
End Class
