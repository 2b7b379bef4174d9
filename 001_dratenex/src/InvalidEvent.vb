''' <summary>
''' Stands in for a row that could not become a real event, so it can still be closed. It is built
''' with EventType.InvalidEvent, record_link -1 and an empty machine_id. handleEvent sets the status
''' to "C", chooses the result message and commits.
''' </summary>
Public Class InvalidEvent
    Inherits BaseEvent

    Private custom_event_result_message As String

    Sub New(ByVal record_no As Integer, ByVal company_id As String, company_key As String, ByVal trans_time As DateTime, ByVal event_message As String, event_status As String, ByVal event_result_message As String, Optional ByVal custom_event_result_message As String = "")
        MyBase.New(record_no, company_id, company_key, trans_time, EventType.InvalidEvent, event_status, event_message, event_result_message, -1, "")
        Me.custom_event_result_message = custom_event_result_message
    End Sub

    Public Overrides Function handleEvent() As Boolean

        event_status = "C"
        ' A blank custom text falls back to a fixed message, so the committed result is never
        ' empty.
        If String.IsNullOrEmpty(custom_event_result_message) Then
            event_result_message = "InvalidEvent. Not Implemented yet."
        Else
            event_result_message = custom_event_result_message
        End If

        Return commit()
    End Function

End Class
