''' <summary>
''' Lookup list of internal activity types, with code shown by description.
''' </summary>
Public Class clsDataInternalActivityType
    Inherits clsData

    ''' <summary>
    ''' Passes every argument unchanged to clsData; this subclass keeps no state of its own.
    ''' </summary>
    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub
    Protected Overrides Function loadDataset() As DataSet
        ' Asks the objws service for the activity types, sending the company id and key held by
        ' the base class.
        Return objws.fensavo_get_internal_activity_types(strCompany_id, strCompany_key)
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        ' These names must match the table and columns in the DataSet that loadDataset returns:
        ' the table object_internal_activity_type, with its code and description columns.
        strDataTableName = "object_internal_activity_type"
        strCodeName = "code"
        strDescriptionName = "description"
    End Sub
End Class
