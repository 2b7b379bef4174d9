' Collects named values and sends them as one JSON payload through a web-service call that each
' subclass supplies. A caller constructs it with credentials, session and function name, adds
' values with AddValue, then calls Execute. Execute serializes the dictionary and wraps the
' returned DataSet in a FensavoReturnData. Every AddValue overload turns its value into a string
' before storing it.
Imports System.Globalization
Imports System.Text
Imports dratenex.fensavo_message

Public MustInherit Class JsonSendData
    Public Const SWEDISH_DATEFORMAT_STRING As String = "yyyy-MM-dd HH:mm:ss"
    Public Const SWEDISH_SHORT_DATE_STRING As String = "yyyy-MM-dd"

    Public company_id As String
    Public company_key As String

    Private session_id As String
    Private function_name As String
    Private Values As New GenericJsonDictionary

    Protected MustOverride Function ExecuteWebservice(company_id As String, company_key As String, session_id As String, function_name As String, json_data As String) As DataSet
    Public Sub New(company_id As String, company_key As String, session_id As String, function_name As String)
        Me.company_id = company_id
        Me.company_key = company_key
        Me.session_id = session_id
        Me.function_name = function_name
    End Sub

    ''' <summary>
    ''' Every exception becomes a FensavoReturnData with code -1 and the exception message, so
    ''' Execute never throws.
    ''' </summary>
    Public Function Execute() As FensavoReturnData
        Try
            Return New FensavoReturnData(ExecuteWebservice(company_id, company_key, session_id, function_name, Values.ToJson))
        Catch ex As Exception
            Return New FensavoReturnData(-1, ex.Message)
        End Try
    End Function

    Public Sub AddValue(name As String, value As String)
        ' A repeated name overwrites the earlier value, so the last call wins.
        If Not Values.ContainsKey(name) Then
            Values.Add(name, value)
        Else
            Values(name) = value
        End If
    End Sub
    Public Sub AddValue(name As String, value As Boolean)
        ' Boolean.ToString gives "True" or "False" with a capital first letter.
        Me.AddValue(name, value.ToString)
    End Sub

    Public Sub AddValue(name As String, value As Integer)
        Me.AddValue(name, value.ToString)
    End Sub

    Public Sub AddValue(name As String, value As Double)
        ' The en-GB culture fixes the decimal separator as a point, so 2.5 becomes "2.5" whatever
        ' the machine's culture is.
        Me.AddValue(name, value.ToString(CultureInfo.GetCultureInfo("en-GB")))
    End Sub

    Public Sub AddValue(name As String, value As Date)
        ' The invariant culture keeps the "-" and ":" separators and the 24-hour clock on any
        ' machine.
        Me.AddValue(name, value.ToString(JsonSendData.SWEDISH_DATEFORMAT_STRING, CultureInfo.InvariantCulture))
    End Sub

    Public Sub AddValue(name As String, value() As Byte)
        ' The bytes are decoded as UTF-8 text, not encoded as base64.
        Me.AddValue(name, Encoding.UTF8.GetString(value))
    End Sub

    ''' <summary>
    ''' The values as the JSON text that Execute sends.
    ''' </summary>
    Public Function ToJson() As String
        Return Values.ToJson
    End Function

    Public Overrides Function ToString() As String
        Dim sb = New StringBuilder
        sb.AppendLine("Function: " & function_name)
        sb.AppendLine(Me.Values.ToString())
        Return sb.ToString
    End Function

End Class
