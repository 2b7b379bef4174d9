''' <summary>
''' Supplies checklist drawing rows for numerical values: loadDataset calls
''' get_checklist_drawing_for_numerical_values without parameters and returns GetReturnValue
''' directly, and the table drawing_number is named with drawing_and_measure as both code and
''' description column.
''' </summary>
Public Class clsDataChecklistNumericalValuesDrawing
    Inherits clsData

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub
    Protected Overrides Function loadDataset() As DataSet
        Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_checklist_drawing_for_numerical_values)
        Dim returnData As FensavoReturnData = sendData.Execute
        Return returnData.GetReturnValue
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        strDataTableName = "drawing_number"
        strCodeName = "drawing_and_measure"
        strDescriptionName = "drawing_and_measure"
    End Sub
End Class
