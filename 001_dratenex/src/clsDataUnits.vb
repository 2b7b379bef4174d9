''' <summary>
''' Lookup list of units, loaded through objwsAdmin rather than objws.
''' </summary>
Public Class clsDataUnits
    Inherits clsData

    Public Sub New(ByVal company_id As String, ByVal company_key As String, ByVal dataType As enmDataType, ByVal intTimeStampDurationMinutes As Integer, ByVal dataID As Integer, ByVal dictInpurParameters As Dictionary(Of String, String))
        ' Passes every argument unchanged to clsData.
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub

    Protected Overrides Function loadDataset() As DataSet
        ' Sends the same company id and key as the other lookups, but the call goes to the
        ' objwsAdmin service object.
        Return objwsAdmin.fensavo_get_units(strCompany_id, strCompany_key)
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        ' Unlike the other lookups, both column names carry a unit_ prefix, so the generic code
        ' and description names would not match this table.
        strDataTableName = "object_units"
        strCodeName = "unit_code"
        strDescriptionName = "unit_description"
    End Sub
End Class
