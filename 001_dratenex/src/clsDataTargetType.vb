''' <summary>
''' Loads the company's target schedules from the admin service through
''' fensavo_get_target_schedules, using record_no of object_target_schedule as both code and
''' description.
''' </summary>
Public Class clsDataTargetType
    Inherits clsData

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub

    Protected Overrides Function loadDataset() As DataSet
        Return objwsAdmin.fensavo_get_target_schedules(strCompany_id, strCompany_key)
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        strDataTableName = "object_target_schedule"
        strCodeName = "record_no"
        strDescriptionName = "record_no"
    End Sub
End Class
