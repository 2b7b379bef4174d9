''' <summary>
''' Cancels measurement work still open for the same link. handleEvent asks the service for events,
''' passing a time ten minutes before now as trans_time. Each returned row whose record_link equals
''' this event's, whose event_type contains "measurement" in any letter case and whose status is "N"
''' is set to "F", with a message naming this event's record number. This event becomes "C" only
''' when rows came back, and commit runs either way. An exception is logged and gives False.
''' </summary>
Public Class MeasurementAbortedEvent
    Inherits JsonEvent
    Private startDate As DateTime
    Private timeoutDate As DateTime
    Private folder As String
    Private employee As String = ""

    Public Sub New(record_no As Integer, company_id As String, company_key As String, trans_time As Date, event_type As EventType, event_message As String, event_status As String, event_result_message As String, record_link As Integer, machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub

    Public Overrides Function handleEvent() As Boolean
        Try

            'find any events that are in process and have the same linkid
            'abort them

            Dim js = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_events)
            ' The time is formatted as yyyy-MM-dd HH:mm:ss, so a run at 14:30:00 sends 14:20:00.
            js.AddValue("trans_time", Now.AddMinutes(-10).ToString("yyyy-MM-dd HH:mm:ss"))

            Dim rd As FensavoReturnData = js.Execute()

            If rd.ValidReturnData() Then

                Dim ds As DataSet = rd.GetReturnValue()

                If Not ds Is Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then

                    For Each dr As DataRow In ds.Tables(0).Rows
                        Dim evtType As String = IIf(IsDBNull(dr("event_type")), "", dr("event_type"))
                        ' A null record_link becomes -1, so such rows match only when this event's
                        ' own record_link is also -1.
                        Dim record_link As Integer = IIf(IsDBNull(dr("record_link")), -1, dr("record_link"))
                        Dim eventStatus As String = IIf(IsDBNull(dr("event_status")), -1, dr("event_status"))
                        Dim record_no As Integer = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))

                        If record_link = Me.record_link AndAlso evtType.ToLower.Contains("measurement") AndAlso eventStatus = "N" Then
                            objws.fensavo_update_occurred_event_status(Me.company_id, Me.company_key, record_no, "F", "This event was aborted by event " & Me.record_no)
                        End If

                    Next

                    ' With an invalid reply or no rows, the status keeps its loaded value, yet
                    ' commit below still runs.
                    Me.event_status = "C"
                End If
            End If

            Return commit()
        Catch ex As Exception
            logg("Exception in StartMeasurementEvent - handleEvent, message: " & ex.Message)

        End Try

        Return False
    End Function

End Class
