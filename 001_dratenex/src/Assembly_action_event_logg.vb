''' <summary>
''' Queued write of one assembly event log entry.
''' </summary>
Public Class Assembly_action_event_logg
    Inherits Webservice_Write
    Private company_id As String
    Private company_key As String
    Private machine_id As String
    Private username As String
    Private timestamp As DateTime
    Private entered_value As String
    Private record_no As Integer
    Private status As String
    Private cycle As Integer
    Private orders_record_link As Integer
    ''' <summary>
    ''' Values are fixed here, so running Execute again sends the same entry, with the timestamp
    ''' taken when the event was created rather than when it is sent.
    ''' </summary>
    Public Sub New(company_id As String, company_key As String, machine_id As String, username As String, timestamp As DateTime, entered_value As String, record_no As Integer, status As String, cycle As Integer, order_record_link As Integer)
        Me.company_id = company_id
        Me.company_key = company_key
        Me.machine_id = machine_id
        Me.username = username
        Me.timestamp = timestamp
        Me.entered_value = entered_value
        Me.record_no = record_no
        Me.status = status
        Me.cycle = cycle
        ' The order_record_link argument is kept in orders_record_link.
        Me.orders_record_link = order_record_link
        ' Success stays False until Execute's web service call returns normally.
        Success = False
    End Sub

    Public Overrides Sub Execute()
        ' record_no, cycle and orders_record_link are all Integer, so the compiler would not catch
        ' a mix-up in their order.
        objws.fensavo_assembly_event_logg(company_id, company_key, machine_id, username, timestamp, entered_value, record_no, status, cycle, orders_record_link)
        ' Reached only if the call did not throw.
        Success = True
    End Sub
End Class
