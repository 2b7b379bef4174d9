''' <summary>
''' Binds JsonSendData to objws. The constructor takes company id, key and session from shared state
''' and uses the enum member's name as the function name. ExecuteWebservice forwards the JSON to
''' fensavo_execute_json, and Timeout and URL pass through to objws.
''' </summary>
Public Class FensavoJsonSendData
    Inherits JsonSendData

    Public Property Timeout As Integer
        Get
            Return objws.Timeout
        End Get

        Set(value As Integer)
            objws.Timeout = value
        End Set
    End Property

    Public ReadOnly Property URL As String
        Get
            Return objws.Url
        End Get
    End Property

    Public Sub New(function_name As FensavoJsonFunctions.Functions)
        MyBase.New(modShared.StrCompany_id, modShared.StrCompany_key, usFensavo.SessionID, function_name.ToString)
    End Sub
    Protected Overrides Function ExecuteWebservice(company_id As String, company_key As String, session_id As String, function_name As String, json_data As String) As DataSet
        Return objws.fensavo_execute_json(company_id, company_key, session_id, function_name, json_data)
    End Function
End Class
