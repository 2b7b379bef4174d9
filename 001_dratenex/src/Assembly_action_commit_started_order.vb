''' <summary>
''' Updates one started assembly order record, found by record_no, with machine, part, cycle counts,
''' start and stop times, user, description and order number. Every value is fixed in the
''' constructor and sent unchanged in a single objws call when Execute runs.
''' </summary>
Public Class Assembly_action_commit_started_order
    Inherits Webservice_Write
    Private company_id As String
    Private company_key As String
    Private record_no As Integer
    Private machine_id As String
    Private part_no As String
    Private planned_cycles As Integer
    Private completed_cycles As Integer
    Private start_time As DateTime
    Private stop_time As DateTime
    Private username As String
    Private part_description As String
    Private order_no As String

    Public Sub New(company_id As String,
                   company_key As String,
                   record_no As Integer,
                   machine_id As String,
                   part_no As String,
                   planned_cycles As Integer,
                   completed_cycles As Integer,
                   start_time As DateTime,
                   stop_time As DateTime,
                   username As String, part_description As String, order_no As String)
        Me.company_id = company_id
        Me.company_key = company_key
        Me.record_no = record_no
        Me.machine_id = machine_id
        Me.part_no = part_no
        Me.planned_cycles = planned_cycles
        Me.completed_cycles = completed_cycles
        Me.start_time = start_time
        Me.stop_time = stop_time
        Me.username = username
        Me.part_description = part_description
        Me.order_no = order_no
        ' Success stays False until Execute completes, and because Execute has no handler, an
        ' exception from the call leaves it False.
        Success = False
    End Sub

    Public Overrides Function ToString() As String
        ' Gives text such as "Setting cycles 3/10" for 3 completed of 10 planned cycles.
        Return "Setting cycles " & completed_cycles.ToString & "/" & planned_cycles.ToString
    End Function

    Public Overrides Sub Execute()
        ' Kompletterar aktiv order
        objws.fensavo_update_assembly_started_orders(company_id, company_key, record_no, machine_id, part_no, planned_cycles, completed_cycles, start_time, stop_time, username, part_description, order_no)
        ' Reached only if the update call returns without throwing.
        Success = True
    End Sub
End Class
