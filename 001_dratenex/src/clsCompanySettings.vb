''' <summary>
''' Holds one company's id, key, server time offset, SMS sender and push-notice key. It is built
''' either empty, with a zero offset, or from a DataRow whose null columns fall back to defaults.
''' </summary>
Public Class clsCompanySettings
    Public company_id As String
    Public company_key As String
    Public time_difference_from_server As Integer
    Public sms_sender As String
    Public push_notice_api_key As String

    Public Sub New()
        time_difference_from_server = 0
    End Sub

    Public Sub New(row As DataRow)
        time_difference_from_server = 0
        company_id = row("company_id")
        company_key = row("company_key")
        Me.time_difference_from_server = IIf(IsDBNull(row.Item("time_difference_from_server")), 0, row.Item("time_difference_from_server"))
        ' A null sms_sender becomes "scheduler". If the push_notice_api_key column is absent, the
        ' Try swallows the error and the key stays Nothing.
        Me.sms_sender = IIf(IsDBNull(row.Item("sms_sender")), "scheduler", row.Item("sms_sender"))
        Try
            Me.push_notice_api_key = IIf(IsDBNull(row.Item("push_notice_api_key")), "", row.Item("push_notice_api_key"))
        Catch ex As Exception

        End Try
    End Sub
End Class
