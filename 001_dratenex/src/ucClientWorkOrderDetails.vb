''' <summary>
''' The details of one work order on a machine (fensavo_get_work_order_buffered), one tab per
''' returned table. generate_card_history asks the service to rebuild its buffered copy, so the
''' card history is read fresh.
''' </summary>
Public Class ucClientWorkOrderDetails
    Inherits ucDataSetTabs

    Sub New()
        Me.Name = "ucClientWorkOrderDetails"
    End Sub

    Public Sub Initialize(strCompany_id As String, strCompany_key As String, card_no As String, machine_id As String, generate_card_history As Boolean)
        Try
            Header = card_no
            Title = tlFensavo.Tl(1) & " " & machine_id
            Dim ds As DataSet = objws.fensavo_get_work_order_buffered(strCompany_id, strCompany_key, card_no, machine_id, generate_card_history)
            If ds_is_valid(ds) Then
                convertFromLocalToDBTime(ds)
                show_tables(ds)
            End If
        Catch ex As Exception
            logg("Exception in ucClientWorkOrderDetails - Initialize, message: " & ex.Message)
        End Try
    End Sub

End Class
