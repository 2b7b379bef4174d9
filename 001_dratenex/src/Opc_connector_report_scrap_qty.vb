''' <summary>
''' Reports scrap for a machine through objws in one of two ways, chosen by scrap_cycle: as a plain
''' quantity on the latest order, or as one scrap cycle per running order. Execute picks the path
''' and stores the Boolean result in Success. On success it copies ReturnValueOnSuccess into
''' ReturnValue when the caller has set one. Any exception is logged and clears Success.
''' </summary>
Public Class Opc_connector_report_scrap_qty
    Inherits Webservice_Write
    Private Scrap_quantity As Double
    Private Company_id As String
    Private Company_key As String
    Private Machine_id As String
    Private Scrap_reason As String
    Private Scrap_note As String = "Automatic scrap by OPC"
    Private ignore_stop_reason_on_scrap As Boolean
    Private Scrap_cycle As Boolean

    Public Sub New(Company_id As String, Company_key As String, Quantity As Double, Machine_id As String,
                   Scrap_reason As String, ignore_stop_reason_on_scrap As Boolean, scrap_cycle As Boolean)
        Me.Company_id = Company_id
        Me.Company_key = Company_key
        Me.Scrap_quantity = Quantity
        Me.Machine_id = Machine_id
        Me.Scrap_reason = Scrap_reason
        Me.ignore_stop_reason_on_scrap = ignore_stop_reason_on_scrap
        Me.Scrap_cycle = scrap_cycle
        TTL = 5
    End Sub
    Public Overrides Sub Execute()
        Try
            Success = If(Scrap_cycle, ScrapCycle(), ScrapQuantity())

            If Success AndAlso ReturnValueOnSuccess IsNot Nothing Then ReturnValue = ReturnValueOnSuccess
        Catch ex As Exception
            logg("Opc_connector_report_scrap_qty - Execute, failed to report " & Scrap_quantity.ToString & " on Machine: " & Machine_id & ". Message: " & ex.Message, Machine_id, "yyyy-MM-dd HH:mm:ss", "")
            Success = False
        End Try
    End Sub

    Private Function ScrapQuantity() As Boolean
        Return objws.fensavo_report_scrap_on_latest_order(Company_id, Company_key, Machine_id, Scrap_reason, Scrap_quantity, ignore_stop_reason_on_scrap)
    End Function

    Private Function ScrapCycle() As Boolean
        Dim ds_commited_scrap As DataSet
        Dim scrap As Boolean
        Dim scrap_timestamp As DateTime

        ScrapCycle = True
        ' Fetches the running orders on the machine. If the data set is not valid, no scrap is
        ' sent and the method still returns True.
        ds_commited_scrap = objws.fensavo_get_running_orders_on_machine_buffered(Company_id, Company_key, Machine_id, False)

        If ds_is_valid(ds_commited_scrap) Then
            scrap = True
            ' One timestamp is shared by every row, so all scrap records of this cycle carry the
            ' same time.
            scrap_timestamp = DateAndTime.Now
            For Each row As DataRow In ds_commited_scrap.Tables(0).Rows
                ' deklarerar värden från tabell
                Dim card_no As String = row.Item("card_no")
                Dim insatser As Double = row.Item("insatser")
                Dim cavity_reduction As Double
                Dim workorder_no As String
                Dim op_number As String
                Dim ManufactOrderLineNo As String
                Dim status As Boolean
                ' Optional columns that are missing or can't be converted fall back to 0 or an
                ' empty string, so the cycle is not aborted.
                Try
                    cavity_reduction = row.Item("cavity_reduction")
                Catch ex As Exception
                    cavity_reduction = 0
                End Try
                ' Capped at insatser so the factor below is never negative. For example, insatser
                ' 4, cavity_reduction 1 and quantity 2 send (4 - 1) * 2 = 6, while a reduction of
                ' 5 is cut to 4 and sends 0.
                If cavity_reduction > insatser Then cavity_reduction = insatser
                Try
                    workorder_no = row.Item("work_order_no")
                Catch ex As Exception
                    workorder_no = ""
                End Try
                Try
                    ManufactOrderLineNo = row.Item("ManufactOrderLineNo")
                Catch ex As Exception
                    ManufactOrderLineNo = ""
                End Try
                Try
                    op_number = row.Item("op_number")
                Catch ex As Exception
                    op_number = ""
                End Try

                Dim scrap_instruction As String = objws.fensavo_receive_scrap_16_1_112(Company_id, Company_key, Machine_id, scrap_timestamp.ToString("yyyy-MM-dd HH:mm:ss"), card_no, Scrap_reason, (insatser - cavity_reduction) * Scrap_quantity, Scrap_note, "opc", Nothing, True, 0, workorder_no, op_number, ManufactOrderLineNo, "")
                ' A reply other than "ok", in any letter case, marks that row as failed, but later
                ' rows are still sent; the result is True only if every row succeeded.
                status = scrap_instruction.ToLower = "ok"
                scrap = scrap And status
            Next
            ScrapCycle = scrap
        End If
    End Function
End Class
