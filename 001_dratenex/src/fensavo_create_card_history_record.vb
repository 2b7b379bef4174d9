''' <summary>
''' Creates a card history record for a card on a machine through a single objws call, with a TTL
''' supplied by the caller.
''' </summary>
Public Class fensavo_create_card_history_record
    Inherits Webservice_Write
    Private cardno As String
    Private machine_id As String
    Private company_id As String
    Private company_key As String
    Public Sub New(strCompany_id As String, strCompany_key As String, strMachine_id As String, strcard_no As String, TTL As Integer)
        Me.cardno = strcard_no
        Me.machine_id = strMachine_id
        Me.company_id = strCompany_id
        Me.company_key = strCompany_key
        Me.TTL = TTL
        Success = False
    End Sub
    Public Overrides Sub Execute()
        Dim timeout As Integer = objws.Timeout
        Try
            ' The objws timeout is raised to 30000 for this call only and restored in Finally, so
            ' other calls keep their own timeout even when this one throws.
            objws.Timeout = 30000

            objws.fensavo_create_card_history_record(company_id, company_key, cardno, machine_id)
            Success = True
        Catch ex As Exception
            Success = False
        Finally
            objws.Timeout = timeout
        End Try
    End Sub
End Class
