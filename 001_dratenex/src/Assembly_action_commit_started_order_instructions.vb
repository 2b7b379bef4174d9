''' <summary>
''' Queued write for one instruction row of a started order, including its zoom and scroll.
''' </summary>
Public Class Assembly_action_commit_started_order_instructions
    Inherits Webservice_Write
    ''' <summary>
    ''' All fields are private and set only in the constructor, so Execute sends the same values
    ''' each time it runs, including after a failed attempt.
    ''' </summary>
    Private company_id As String
    Private company_key As String
    Private record_no As Integer
    Private machine_id As String
    Private order_no As String
    Private description As String
    Private opc_id As Integer
    Private value As String
    Private file_record_no As Integer
    Private action_item As String
    Private action_type As String
    Private action_order As Integer
    ''' <summary>
    ''' The zoom and the two scroll values are stored as given and passed on unchanged, with no
    ''' range check here.
    ''' </summary>
    Private zoom As Single
    Private vertical_scroll As Single
    Private horizontal_scroll As Single

    Public Sub New(company_id As String,
                   company_key As String,
                   record_no As Integer,
                   machine_id As String,
                   order_no As String,
                   description As String,
                   opc_id As Integer,
                   value As String,
                   file_record_no As Integer,
                   action_item As String,
                   action_type As String,
                   action_order As Integer,
                   zoom As Single,
                   vertical_scroll As Single,
                   horizontal_scroll As Single)
        Me.company_id = company_id
        Me.company_key = company_key
        Me.record_no = record_no
        Me.machine_id = machine_id
        Me.order_no = order_no
        Me.description = description
        Me.opc_id = opc_id
        Me.value = value
        Me.file_record_no = file_record_no
        Me.action_item = action_item
        Me.action_type = action_type
        Me.action_order = action_order
        Me.zoom = zoom
        Me.vertical_scroll = vertical_scroll
        Me.horizontal_scroll = horizontal_scroll
        ' Success starts False, so a new instance counts as not yet written until Execute finishes
        ' without an exception.
        MyBase.Success = False
    End Sub

    ''' <summary>
    ''' Nothing is caught here, so an exception from the web service call leaves Success False and
    ''' passes to whoever called Execute.
    ''' </summary>
    Public Overrides Sub Execute()
        ' Updates instruction
        objws.fensavo_update_assembly_started_orders_instructions(company_id, company_key, record_no, machine_id, order_no, description, opc_id, value, file_record_no, action_item, action_type, action_order, zoom, vertical_scroll, horizontal_scroll)
        ' Reached only if the call did not throw.
        MyBase.Success = True
    End Sub
End Class
