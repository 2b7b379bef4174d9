''' <summary>
''' Loads work orders through get_work_order_simple without parameters and returns the call's return
''' value unchecked, naming work_order_no of object_work_order as both the code and the description
''' column.
''' </summary>
Public Class clsDataWorkOrders
    Inherits clsData

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub
    Protected Overrides Function loadDataset() As DataSet
        Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_work_order_simple)
        Dim returnData As FensavoReturnData = sendData.Execute
        Return returnData.GetReturnValue
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        strDataTableName = "object_work_order"
        strCodeName = "work_order_no"
        strDescriptionName = "work_order_no"
    End Sub
End Class
