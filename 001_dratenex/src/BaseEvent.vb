''' <summary>
''' Holds one recorded event for a company and machine as public fields, typed by the nested enum.
''' Subclasses supply handleEvent to act on the event. commit then sends the record number with the
''' current event_status and event_result_message through
''' objws.fensavo_update_occurred_event_status, so those two fields should be set before commit is
''' called. EventTypeString turns the enum value into a short text code.
''' </summary>
Public MustInherit Class BaseEvent

    ''' <summary>
    ''' record_no is the key that commit passes, with company_id and company_key, to select which
    ''' stored event gets its status updated.
    ''' </summary>
    Public record_no As Integer
    Public company_id As String
    Public company_key As String
    Public trans_time As DateTime
    Public event_message As String
    Public event_type As EventType
    ''' <summary>
    ''' event_status and event_result_message are the outcome values that commit sends back.
    ''' </summary>
    Public event_status As String
    Public event_result_message As String
    Public record_link As Integer
    Public machine_id As String

    Public Enum EventType
        StartWorkOrder
        StopWorkOrder
        FirstPieceOk
        ToolService
        FinishedInternalActivity
        PrintPalletFlag
        RecreateCalendar
        CalculateHistoryPerDay
        StartMeasurement
        MeasurementStarted
        MeasurementAborted
        SF414FirstRecord
        SF414LastRecord
        FirstBox
        LastBox
        InvalidEvent
    End Enum

    ReadOnly Property EventTypeString As String
        Get
            ' MeasurementAborted and InvalidEvent have no case of their own, so both fall to Case
            ' Else; for example, event_type = MeasurementAborted returns "InvalidEvent".
            Select Case event_type
                Case EventType.StartWorkOrder
                    Return "startWO"
                Case EventType.StopWorkOrder
                    Return "stopWO"
                Case EventType.FirstPieceOk
                    Return "fpOK"
                Case EventType.FinishedInternalActivity
                    Return "finishedIA"
                Case EventType.ToolService
                    Return "toolService"
                Case EventType.PrintPalletFlag
                    Return "printPalletFlag"
                Case EventType.RecreateCalendar
                    Return "recreateCalendar"
                Case EventType.CalculateHistoryPerDay
                    Return "calculateHistoryPerDay"
                Case EventType.StartMeasurement
                    Return "startMeasurement"
                Case EventType.MeasurementStarted
                    Return "measurementStarted"
                Case EventType.SF414FirstRecord
                    Return "SF414FirstRecord"
                Case EventType.SF414LastRecord
                    Return "SF414LastRecord"
                Case EventType.FirstBox
                    Return "FirstBox"
                Case EventType.LastBox
                    Return "LastBox"
                Case Else
                    Return "InvalidEvent"
            End Select
        End Get
    End Property
    ''' <summary>
    ''' The parameter order differs from the field order: event_status comes before event_message,
    ''' so positional callers must pass the status first.
    ''' </summary>
    Public Sub New(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_type As EventType, ByVal event_status As String, ByVal event_message As String, ByVal event_result_message As String, ByVal record_link As Integer, ByVal machine_id As String)
        Me.record_no = record_no
        Me.company_id = company_id
        Me.company_key = company_key
        Me.trans_time = trans_time
        Me.event_type = event_type
        Me.event_status = event_status
        Me.event_message = event_message
        Me.event_result_message = event_result_message
        Me.machine_id = machine_id
        Me.record_link = record_link
    End Sub

    Public Function commit() As Boolean
        ' The call's Boolean result is returned as is; an exception is logged and the function
        ' returns False, so the caller sees False in either case.
        Try
            Return objws.fensavo_update_occurred_event_status(Company_id, company_key, record_no, event_status, event_result_message)
        Catch ex As Exception
            logg("Exception in BaseEvent - commit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function
    ''' <summary>
    ''' commit is not called from here, so saving the outcome is a separate step after handling.
    ''' </summary>
    Public MustOverride Function handleEvent() As Boolean
End Class
