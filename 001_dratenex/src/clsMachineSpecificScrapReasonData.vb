''' <summary>
''' Loads scrap reasons for one machine through fensavo_get_scrapreasons_for_machine_20_0_5. It
''' passes the machine id and the bolAll flag taken from the input parameters, and uses code and
''' description of object_availability_level_description.
''' </summary>
Public Class clsMachineSpecificScrapReasonData
    Inherits clsData

    Dim MachineID As String = ""
    Dim bolAll As Boolean = False
    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
        ' Both machine_id and bolAll must be present. If either is missing, neither is set, so
        ' loadDataset returns Nothing and bolAll stays False; a bolAll text that CBool cannot
        ' convert throws here.
        If dictInpurParameters IsNot Nothing AndAlso dictInpurParameters.ContainsKey("machine_id") AndAlso dictInpurParameters.ContainsKey("bolAll") Then
            MachineID = dictInpurParameters("machine_id")
            bolAll = CBool(dictInpurParameters.Item("bolAll"))

        End If
    End Sub

    Protected Overrides Function loadDataset() As DataSet
        If String.IsNullOrEmpty(MachineID) Then
            Return Nothing
        End If
        Return objws.fensavo_get_scrapreasons_for_machine_20_0_5(strCompany_id, strCompany_key, MachineID, bolAll)
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        strDataTableName = "object_availability_level_description"
        strCodeName = "code"
        strDescriptionName = "description"
    End Sub

End Class
