' Starts a work order on one machine when the process value under a given record number changes.
' ProcessValueChanged starts the worker for that record. DoWork asks ShouldChangeOrder whether the
' value differs from what is running, then calls StopOrders and StartOrder in that order. A value
' whose start failed goes into dictFailedStarts with its time and is skipped for ten minutes,
' unless a new change of the record clears it first. Subclasses change search_column and override
' GetCardNo.
Imports System.ComponentModel

Public Class StartOrderFromCardNoModule
    Inherits CommunicationModule

    Protected dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Protected record_no As Integer
    Protected machine_id As String
    Protected search_column As String

    ''' <summary>
    ''' Holds each failed search value with the time of failure; ProcessValueChanged, DoWork and
    ''' ShouldChangeOrder all read or change it.
    ''' </summary>
    Protected dictFailedStarts As New Dictionary(Of String, DateTime)
    Protected data_manager As DataManager

    Public Sub New(record_no As Integer, machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByRef data_manager As DataManager)
        MyBase.New(60000)
        Me.dictProcess_parameters = dictProcess_parameters
        Me.machine_id = machine_id
        Me.record_no = record_no
        Me.data_manager = data_manager
        moduleName = "StartOrderFromCardNoModule"
        loggFile = moduleName & "_" & machine_id
        search_column = "card_no"
    End Sub
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            ' Any non-null parameter yields True, but only a matching Record_no starts the worker.
            If processValue.Record_no = record_no Then
                'If search_value is present in the dictFailedStarts, remove it to allow retry of start.
                If dictFailedStarts.ContainsKey(GetProcessValue) Then
                    dictFailedStarts.Remove(GetProcessValue)
                End If

                'New card_no on record_no start worker
                StartWorker()
            End If
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings - No settings needed for this module.")

        Dim settings As Dictionary(Of String, String) = ModuleSettings
    End Sub

    Protected Overridable Function GetCardNo() As String
        Return GetProcessValue()
    End Function

    ''' <summary>
    ''' Example: with card_no 123 running, the value 123 gives False and 456 gives True. An empty
    ''' value gives True when ds_is_valid accepts the running-order data, so DoWork then stops the
    ''' running orders.
    ''' </summary>
    Protected Overridable Function ShouldChangeOrder() As Boolean
        Dim search_value As String = GetProcessValue()
        OnLoggValue("search_value: " & search_value & ", search_column: " & search_column)
        If dictFailedStarts.ContainsKey(search_value) Then
            OnLoggValue(search_column & ": " & search_value & " is blocked due to failed orderstart.")
            Return False
        End If

        Dim ds As DataSet = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
        If ds_is_valid(ds) Then
            If String.IsNullOrEmpty(search_value) Then
                Return True
            Else
                For Each row As DataRow In ds.Tables(0).Rows
                    If row(search_column) = search_value Then
                        Return False
                    End If
                Next
                Return True
            End If

        End If

        ' Without usable running-order data, a start is wanted only if there is a value to start
        ' with.
        Return Not String.IsNullOrEmpty(search_value)
    End Function

    Protected Function GetProcessValue() As String
        ' The indexer throws for an unknown record_no, which is why DoWork checks ContainsKey
        ' first; a missing vtqItem reads as an empty string.
        If dictProcess_parameters(record_no).vtqItem Is Nothing Then Return ""
        Return dictProcess_parameters(record_no).vtqItem.Value
    End Function

    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            If Not dictProcess_parameters.ContainsKey(record_no) Then Return
            ' Expired blocks are dropped first, so ShouldChangeOrder can retry a value that was
            ' blocked more than ten minutes ago.
            ClearBlockedList()
            If ShouldChangeOrder() Then
                ' The stop result is only logged, and the start is attempted regardless.
                StopOrders()
                If Not StartOrder() Then
                    ' If ShouldChangeOrder passed an empty value, StartOrder fails and the empty
                    ' string itself is blocked for ten minutes.
                    If Not dictFailedStarts.ContainsKey(GetProcessValue()) Then
                        dictFailedStarts.Add(GetProcessValue(), Now)
                    End If
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub ClearBlockedList()
        ' Example: an entry added at minute 0 is removed on the first run after minute 10. Keys
        ' are collected first because removing from a dictionary while enumerating it throws.
        Dim listRemove As New List(Of String)
        For Each item As KeyValuePair(Of String, DateTime) In dictFailedStarts
            Dim value As DateTime = item.Value
            If value.AddMinutes(10) < Now Then
                listRemove.Add(item.Key)
            End If
        Next

        For Each key As String In listRemove
            If dictFailedStarts.ContainsKey(key) Then
                dictFailedStarts.Remove(key)
            End If
        Next
    End Sub

    Protected Overridable Sub StopOrders()
        'There will be only one order on each machine ALWAYS
        Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.stop_work_order)
        sendData.AddValue("machine_id", machine_id)
        sendData.AddValue("all", True)
        Dim returnData As FensavoReturnData = sendData.Execute
        If returnData.call_code = 0 Then
            OnLoggValue("All orders stopped on machine: " & machine_id)
        Else
            OnLoggValue("Unable to stop all running orders on machine: " & machine_id)
        End If
    End Sub

    Protected Overridable Function StartOrder() As Boolean
        'Getting value to search for.
        Dim cardNo As String
        ' The subclass versions throw when no planned order matches; that becomes a failed start,
        ' and the value is blocked.
        Try
            cardNo = GetCardNo()
        Catch ex As Exception
            OnLoggValue("Error when getting card_no. Message: " & ex.Message)
            Return False
        End Try

        ' An empty card number or 0 starts nothing and returns False.
        If Not String.IsNullOrEmpty(cardNo) And Not cardNo = "0" Then
            Dim sendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.start_work_order)
            sendData.AddValue("machine_id", machine_id)
            sendData.AddValue("card_no", cardNo)
            Dim returnData As FensavoReturnData = sendData.Execute
            If returnData.call_code = 0 Then
                OnLoggValue("Order with card_no: " & cardNo & " successfully started.")
                Return True
            Else
                OnLoggValue("Unable to start order with card_no:" & cardNo & ". Message: " & returnData.call_message)
            End If
        End If
        Return False
    End Function

End Class
