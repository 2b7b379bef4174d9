''' <summary>
''' Downloads events through get_events with a long timeout and keeps the record_no of the last row
''' received, which is sent on the next load; the first load sends none. A failed call is logged and
''' returns Nothing. The table NewDataTable uses event_type as code and event_message as
''' description.
''' </summary>
Public Class clsDataEvent
    Inherits clsData

    Dim record_no As Integer

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
        Me.record_no = -1
    End Sub
    Protected Overrides Function loadDataset() As DataSet
        Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_events)
        sendData.Timeout = 600000
        If record_no <> -1 Then sendData.AddValue("record_no", record_no)
        Dim returnData As FensavoReturnData = sendData.Execute

        If returnData.call_code = 0 Then
            Dim ds As DataSet = returnData.GetReturnValue
            If ds_is_valid(ds) Then
                ' Example: if the last row has record_no 500, the next call sends 500; a null
                ' there resets it to -1, so the next call sends no record_no.
                record_no = IIf(IsDBNull(ds.Tables(0).Rows(ds.Tables(0).Rows.Count - 1)("record_no")), -1, ds.Tables(0).Rows(ds.Tables(0).Rows.Count - 1)("record_no"))
            End If
            Return ds
        Else
            logg("clsDataEvent failed to download events: call code: " & returnData.call_code & "message: " & returnData.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
        Return Nothing
    End Function
    Protected Overrides Sub setComboBoxTableProperties()
        strDataTableName = "NewDataTable"
        strCodeName = "event_type"
        strDescriptionName = "event_message"
    End Sub
End Class
