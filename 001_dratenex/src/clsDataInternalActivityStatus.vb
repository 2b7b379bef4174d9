''' <summary>
''' Loads the sys_status rows of kind internal_activity for the company through
''' fensavo_get_sys_status_2_6_I, with code and description as columns of sys_status and
''' translation_code enabled as the translation link field.
''' </summary>
Public Class clsDataInternalActivityStatus
    Inherits clsData

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub
    Protected Overrides Function loadDataset() As DataSet
        Return objws.fensavo_get_sys_status_2_6_I(strCompany_id, strCompany_key, "internal_activity")
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        strDataTableName = "sys_status"
        strCodeName = "code"
        strDescriptionName = "description"
        bolTranslationLinkAvailable = True
        strTranslationLinkFieldName = "translation_code"
    End Sub
End Class
