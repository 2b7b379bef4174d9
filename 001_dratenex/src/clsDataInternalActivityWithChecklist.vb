''' <summary>
''' Lookup list of started activities that have checklists, keyed by action_id.
''' </summary>
Public Class clsDataInternalActivityWithChecklist
    Inherits clsData

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        ' Forwards all arguments to clsData without change or checks.
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub
    Protected Overrides Function loadDataset() As DataSet
        ' Returns only activities the service reports as started and having checklists, fetched
        ' with the base class's company id and key.
        Return objws.fensavo_get_started_activities_with_checklists(strCompany_id, strCompany_key)
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        ' The returned table is named NewDataTable rather than after an object, and each row's key
        ' is action_id instead of a code column.
        strDataTableName = "NewDataTable"
        strCodeName = "action_id"
        strDescriptionName = "description"
    End Sub

End Class
