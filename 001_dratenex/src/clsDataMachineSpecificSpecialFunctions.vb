''' <summary>
''' Loads the special functions of one machine, whose id comes from the machine_id input parameter,
''' through get_machine_special_functions. The data is named as the table new_data_table, keyed by
''' sf, with no description column.
''' </summary>
Public Class clsDataMachineSpecificSpecialFunctions
    Inherits clsData

    Dim MachineID As String = ""

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
        ' Without a machine_id input the id stays empty, and loadDataset returns Nothing without
        ' making a call.
        If dictInpurParameters IsNot Nothing AndAlso dictInpurParameters.ContainsKey("machine_id") Then
            MachineID = dictInpurParameters.Item("machine_id")
        End If
    End Sub
    Protected Overrides Function loadDataset() As DataSet
        If String.IsNullOrEmpty(MachineID) Then
            Return Nothing
        End If
        Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_machine_special_functions)
        sendData.AddValue("machine_id", MachineID)
        Dim returnData As FensavoReturnData = sendData.Execute()
        ' A non-zero call code also yields Nothing.
        If returnData.call_code = 0 Then
            Return returnData.GetReturnValue

        End If
        Return Nothing
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        strDataTableName = "new_data_table"
        strCodeName = "sf"
        strDescriptionName = ""
    End Sub
End Class
