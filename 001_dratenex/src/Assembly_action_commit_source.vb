''' <summary>
''' Looks up the assembly instruction record for an order and action position, then stores the
''' current zoom and the horizontal and vertical scroll on that record through objws. The
''' constructor only captures arguments, and all remote work happens in Execute. Execute sets
''' Success to True once the lookup and the optional update return without an exception.
''' </summary>
Public Class Assembly_action_commit_source
    Inherits Webservice_Write

    Private company_id As String
    Private company_key As String
    Private order_no As String
    Private action_order As Integer
    Private zoom As Single
    Private horizontal_scroll As Single
    Private vertical_scroll As Single

    Public Sub New(company_id As String, company_key As String, order_no As String, action_order As Integer, zoom As Single, horizontal_scroll As Single, vertical_scroll As Single)
        MyBase.Success = False
        Me.company_id = company_id
        Me.company_key = company_key
        Me.order_no = order_no
        Me.action_order = action_order
        Me.zoom = zoom
        Me.horizontal_scroll = horizontal_scroll
        Me.vertical_scroll = vertical_scroll
    End Sub


    Public Overrides Sub Execute()

        Dim ds_actions As New DataSet
        ds_actions = objws.fensavo_get_current_assembly_instruction_id(company_id, company_key, order_no, action_order)
        If ds_is_valid(ds_actions) Then
            ' Only the first row's record_no is used, and a DBNull value maps to -1, which skips
            ' the update.
            Dim record_no As Integer = IIf(IsDBNull(ds_actions.Tables(0).Rows(0).Item("record_no")), -1, ds_actions.Tables(0).Rows(0).Item("record_no"))
            If record_no <> -1 Then
                objws.fensavo_update_specific_assembly_instruction(company_id, company_key, record_no, zoom.ToString, horizontal_scroll.ToString, vertical_scroll.ToString)
            End If
        End If
        MyBase.Success = True
    End Sub
End Class
