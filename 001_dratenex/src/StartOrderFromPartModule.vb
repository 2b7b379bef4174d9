''' <summary>
''' Starts a work order from a part number read from the linked process value, once that part is
''' found in the part list held by the data manager. StartOrder scans the parts and then sends a
''' start_work_order request with the part, operation 10, quantity 1 and start_by_part set. It
''' returns True only when the server's call_code is 0.
''' </summary>
Public Class StartOrderFromPartModule
    Inherits StartOrderFromCardNoModule

    Public Sub New(ByVal record_no As Integer, ByVal machine_id As String,
                   ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter),
                   ByRef data_manager As DataManager)
        MyBase.New(record_no, machine_id, dictProcess_parameters, data_manager)
        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "StartOrderFromPartModule"
        Me.loggFile = moduleName
        Me.loggFile = moduleName & "_" & machine_id
        Me.search_column = "part_no"
    End Sub

    Protected Overrides Function StartOrder() As Boolean
        Dim strPart_no = GetProcessValue()

        Dim dt = data_manager.GetObjectParts()
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Return False
        End If

        Dim matchFound As Boolean = False
        Dim i As Integer = 0
        ' Linear scan in which a null part_no counts as an empty string. Going past the last row
        ' logs and returns False.
        While matchFound = False
            If i < dt.Rows.Count Then
                matchFound = IIf(IsDBNull(dt.Rows(i).Item("part_no")), "", dt.Rows(i).Item("part_no")) = strPart_no
            Else
                Call OnLoggValue("Part " & strPart_no & " is not found in Fensavo parts.")
                Return False
            End If
            i += 1
        End While

        ' An empty part number can match a row whose part_no is null, so it is turned away here
        ' before any request is sent.
        If Not String.IsNullOrEmpty(strPart_no) Then
            Dim bo = New FensavoJsonSendData(FensavoJsonFunctions.Functions.start_work_order)
            bo.AddValue("machine_id", machine_id)
            bo.AddValue("part_no", strPart_no)
            bo.AddValue("op_number", 10)
            bo.AddValue("work_order_qty", 1)
            bo.AddValue("start_by_part", True)
            Dim bo_data = bo.Execute()
            If bo_data.call_code = 0 Then
                OnLoggValue("Order with part_no: " & strPart_no & " successfully started.")
                Return True
            Else
                OnLoggValue("Unable to start order with card_no:" & strPart_no & ". Message: " & bo_data.call_message)
            End If
        End If

        Return False
    End Function
End Class
