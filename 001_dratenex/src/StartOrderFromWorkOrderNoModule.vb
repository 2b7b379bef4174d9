''' <summary>
''' Starts orders from a work order number instead of a card number. With search_column set to
''' work_order_no, ShouldChangeOrder compares the value with the work_order_no of running orders.
''' GetCardNo finds the card number of a planned order with that work order on the machine, and the
''' inherited StartOrder then starts it.
''' </summary>
Public Class StartOrderFromWorkOrderNoModule
    Inherits StartOrderFromCardNoModule

    Public Sub New(record_no As Integer, machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByRef data_manager As DataManager)
        MyBase.New(record_no, machine_id, dictProcess_parameters, data_manager)
        moduleName = "StartOrderFromWorkOrderNoModule"
        loggFile = moduleName & "_" & machine_id
        search_column = "work_order_no"
    End Sub

    Protected Overrides Function GetCardNo() As String
        Dim card_no As String = Nothing
        Dim search_value As String = GetProcessValue()

        ' An empty value or 0 returns an empty card number, which StartOrder treats as nothing to
        ' start.
        If String.IsNullOrEmpty(search_value) Or search_value = "0" Then
            Return ""
        End If

        Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_planned_orders_machine)
        sendData.AddValue("machine_id", machine_id)
        sendData.AddValue("exclude_running_orders", True)
        Dim returnData As FensavoReturnData = sendData.Execute
        If returnData.call_code = 0 Then
            Dim ds As DataSet = returnData.GetLastAddedData
            ' The first planned, non-running order whose work_order_no equals the value wins; rows
            ' with a null work_order_no are skipped.
            For Each dr As DataRow In ds.Tables(0).Rows
                If Not IsDBNull(dr("work_order_no")) AndAlso dr("work_order_no") = search_value Then
                    card_no = dr("card_no")
                    Exit For
                End If
            Next
        End If

        ' This is also reached when the call fails; StartOrder catches the exception and the value
        ' gets blocked.
        If String.IsNullOrEmpty(card_no) Then
            Throw New Exception("No order with work_order_no " & search_value & " was found on machine " & machine_id)
        End If
        Return card_no
    End Function

End Class
