' Watches one trigger record and, when the worker runs, posts the work order read from the process
' parameters to an HTTP endpoint, then reports the outcome through status records.
' ProcessValueChanged only starts the worker when the trigger record changes. DoWork re-reads the
' shared parameter dictionary, checks the trigger, done and error records, builds an order from
' the work-order and operation records, posts it, and writes an error code and the done flag. The
' record numbers other than the trigger come from module settings read in ReloadSettings, so work
' only proceeds once those numbers resolve to records in the dictionary.
Imports System.Net

Public Class DranovikAgvPrintModule
    Inherits CommunicationModule

#Region "Route parameters"
    ''' <summary>
    ''' Holds the dictionary object passed to the constructor, keyed by record number; every read
    ''' and write in DoWork goes through it.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    ''' <summary>
    ''' Record number of the trigger; it equals the record_link given to the constructor.
    ''' </summary>
    Private print_trigger As Integer
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)
#End Region

#Region "Settings"
    ''' <summary>
    ''' Record numbers resolved from module settings; each is -1 when its setting could not be read,
    ''' and DoWork then proceeds only if the dictionary also holds that key.
    ''' </summary>
    Private work_order_record_link As Integer
    Private operation_record_link As Integer
    Private label_data_load_done_record_link As Integer
    Private label_data_load_error_record_link As Integer
    Private report_pallet_print_done_record_link As Integer

    ''' <summary>
    ''' Keys looked up in ModuleSettings by ReloadSettings.
    ''' </summary>
    Private work_order_record_link_module_setting As String = "work_order_record_link"
    Private operation_record_link_module_setting As String = "operation_record_link"
    Private label_data_load_done_record_link_module_setting As String = "label_data_load_done_record_link"
    Private label_data_load_error_record_link_module_setting As String = "label_data_load_error_record_link"
    Private report_pallet_print_done_record_link_module_setting As String = "report_pallet_print_done_record_link"
#End Region

#Region "Initializers"
    ''' <summary>
    ''' The record_link is both the trigger record number and a suffix of the module and log names,
    ''' e.g. record_link 42 on machine M1 gives the log file DranovikAgvPrintModule_42_M1.
    ''' </summary>
    Public Sub New(machine_id As String, record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters

        moduleName = "DranovikAgvPrintModule_" & record_link
        loggFile = moduleName & "_" & machine_id

        Me.print_trigger = record_link
        queueProcess_parameter_changes.MaxSize = 1000
    End Sub
#End Region

#Region "External subs"
    ''' <summary>
    ''' Only a change on the trigger record starts the worker; the changed value itself is not kept,
    ''' since DoWork reads current values from the dictionary. Returns False on every path,
    ''' including when an exception is logged.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If
            If processValue.Record_no = print_trigger Then
                StartWorker()
            Else : Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function
#End Region

#Region "Internal subs"
    ''' <summary>
    ''' Each setting is read in its own Try, so one missing or unconvertible entry falls back to -1
    ''' without stopping the others.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings - No settings needed for this module.")
        Dim sett = ModuleSettings
        If Not sett Is Nothing Then   'if lista finns
            Try
                work_order_record_link = ModuleSettings(work_order_record_link_module_setting)
            Catch ex As Exception
                work_order_record_link = -1
                OnLoggValue("Setting " & work_order_record_link_module_setting & " is missing.")
            End Try
            Try
                operation_record_link = ModuleSettings(operation_record_link_module_setting)
            Catch ex As Exception
                operation_record_link = -1
                OnLoggValue("Setting " & operation_record_link_module_setting & " is missing.")
            End Try
            Try
                label_data_load_done_record_link = ModuleSettings(label_data_load_done_record_link_module_setting)
            Catch ex As Exception
                label_data_load_done_record_link = -1
                OnLoggValue("Setting " & label_data_load_done_record_link_module_setting & " is missing.")
            End Try
            Try
                label_data_load_error_record_link = ModuleSettings(label_data_load_error_record_link_module_setting)
            Catch ex As Exception
                label_data_load_error_record_link = -1
                OnLoggValue("Setting " & label_data_load_error_record_link_module_setting & " is missing.")
            End Try
            Try
                report_pallet_print_done_record_link = ModuleSettings(report_pallet_print_done_record_link_module_setting)
            Catch ex As Exception
                report_pallet_print_done_record_link = -1
                OnLoggValue("Setting " & report_pallet_print_done_record_link_module_setting & " is missing.")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Guards DoWork: every record it reads or writes must exist, otherwise a dictionary lookup
    ''' would throw there.
    ''' </summary>
    Private Function ProcessValuesConfigured() As Boolean
        Return dictProcess_parameters.ContainsKey(print_trigger) AndAlso
            dictProcess_parameters.ContainsKey(work_order_record_link) AndAlso
            dictProcess_parameters.ContainsKey(operation_record_link) AndAlso
            dictProcess_parameters.ContainsKey(label_data_load_done_record_link) AndAlso
            dictProcess_parameters.ContainsKey(label_data_load_error_record_link) AndAlso
            dictProcess_parameters.ContainsKey(report_pallet_print_done_record_link)
    End Function

    ''' <summary>
    ''' True only when the trigger is set, the load-done flag is still false and the error record
    ''' holds NoError. DoWork sets load-done to true after every attempt, so the trigger cannot
    ''' cause another send until load-done is cleared again.
    ''' </summary>
    Private Function PrintPalletFlagSet()
        Dim ppfSet As Boolean = _
            CBool(dictProcess_parameters(print_trigger).vtqItem.Value = True) _
            AndAlso CBool(dictProcess_parameters(label_data_load_done_record_link).vtqItem.Value = False) _
            AndAlso CBool(dictProcess_parameters(label_data_load_error_record_link).vtqItem.Value = LabelLoadErrors.NoError)
        Return ppfSet
    End Function

    ''' <summary>
    ''' Reads the work order and operation directly from their records; any read or conversion
    ''' failure is logged and becomes Nothing, which DoWork treats as an invalid order.
    ''' </summary>
    Private Function GetPalletFlagPringOrder() As PalletFlagPrintOrder
        Try
            Return New PalletFlagPrintOrder(Me.ReadOpcValue(dictProcess_parameters(work_order_record_link)), Me.ReadOpcValue(dictProcess_parameters(operation_record_link)))
        Catch ex As Exception
            OnLoggValue("Error when getting pallet flag print order, message: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If dictProcess_parameters Is Nothing Then
                Exit Sub
            End If
            If Not ProcessValuesConfigured() Then
                Exit Sub
            End If
            If PrintPalletFlagSet() Then
                Dim order As PalletFlagPrintOrder = GetPalletFlagPringOrder()
                If Not order Is Nothing AndAlso order.IsValid Then
                    OnLoggValue("DoWork - Send order " & order.ToString & " to Biztalk")
                    Dim result As String
                    ' An exception from the call becomes its message, so anything other than "ok"
                    ' counts as a failure below.
                    Try
                        result = SendOrderToBiztalk(order.WorkOrderNumber)
                    Catch ex As Exception
                        result = ex.Message
                    End Try
                    OnLoggValue("DoWork - Response: " & result)

                    ' Compared in lower case, so the "Ok" from SendOrderToBiztalk matches.
                    ' Load-done is written last in both branches, so when it turns true the error
                    ' code already holds its new value.
                    If result.ToLower = "ok" Then
                        WriteOpcValue(dictProcess_parameters(label_data_load_error_record_link), LabelLoadErrors.NoError)
                        WriteOpcValue(dictProcess_parameters(report_pallet_print_done_record_link), False)
                        WriteOpcValue(dictProcess_parameters(label_data_load_done_record_link), True)
                    Else
                        WriteOpcValue(dictProcess_parameters(label_data_load_error_record_link), LabelLoadErrors.UnableToSendToBizTalk)
                        WriteOpcValue(dictProcess_parameters(label_data_load_done_record_link), True)
                    End If
                Else
                    OnLoggValue("Unable to get order information")
                    If order Is Nothing Then
                        OnLoggValue("palletFlagOrder is nothing")
                    Else
                        OnLoggValue("order " & order.ToString & " is not valid")
                    End If
                    ' An order fails validation when the work order is blank or the operation is
                    ' not above zero, e.g. ("W1", 0) lands here with error code 2.
                    WriteOpcValue(dictProcess_parameters(label_data_load_error_record_link), LabelLoadErrors.InvalidOrderFromPlc)
                    WriteOpcValue(dictProcess_parameters(label_data_load_done_record_link), True)
                End If
                ' Holds the worker for five seconds after every handled trigger, whatever the
                ' outcome.
                Threading.Thread.Sleep(5000)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For order W1 this gives
    ''' &lt;Order&gt;&lt;OrderNumber&gt;W1&lt;/OrderNumber&gt;&lt;/Order&gt;; the value is inserted
    ''' as it is.
    ''' </summary>
    Private Function GetXml(order As String) As String
          Return "<Order>" + _
            "<OrderNumber>" + order + "</OrderNumber>" + _
            "</Order>"
    End Function

    ''' <summary>
    ''' Returns "Ok" when the POST and the reading of the response finish without an exception,
    ''' whatever the response body says, since the body is only logged; otherwise returns the
    ''' exception message.
    ''' </summary>
    Private Function SendOrderToBiztalk(order As String) As String
        Try
            Dim url As String
            url = "http://integration-server.example/PlantAPI/api/order"

            Dim encoding = New Text.UTF8Encoding()

            Dim webRequest As HttpWebRequest = webRequest.Create(url)
            OnLoggValue("SendOrderToBiztalk - Url: " & url)

            Dim postContent = GetXml(order)
            OnLoggValue("SendOrderToBiztalk - Post content: " & postContent)
            ' ContentLength below must match the bytes written, so the UTF-8 byte count is used
            ' rather than the string length.
            Dim content As Byte() = encoding.GetBytes(postContent)

            webRequest.Method = "POST"
            webRequest.ContentType = "text/xml"
            webRequest.Accept = "text/xml"
            webRequest.ContentLength = content.Length

            ' The request stream is closed before GetResponse, so the body is complete when the
            ' response is requested.
            Dim contentStream As IO.Stream = webRequest.GetRequestStream()
            contentStream.Write(content, 0, content.Length)
            contentStream.Close()

            Using httpResponse As HttpWebResponse = CType(webRequest.GetResponse(), HttpWebResponse)
                Dim responseStream As IO.Stream = httpResponse.GetResponseStream()
                Using responseReader As IO.StreamReader = New IO.StreamReader(responseStream)

                    Dim response = responseReader.ReadToEnd()
                    OnLoggValue("SendOrderToBiztalk - Response: " & response)
                End Using
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
        Return "Ok"
    End Function

#End Region

#Region "Internal classes"
    ''' <summary>
    ''' Holds the values read from the process parameters; only WorkOrderNumber is sent, while
    ''' OperationNumber serves validation and logging.
    ''' </summary>
    Private Class PalletFlagPrintOrder
        Public WorkOrderNumber As String
        Public OperationNumber As Integer

        Public Sub New(workOrderNo As String, operationNo As Integer)
            WorkOrderNumber = workOrderNo
            OperationNumber = operationNo
        End Sub

        ''' <summary>
        ''' Example: ("W1", 3) is valid; ("  ", 3) and ("W1", 0) are not.
        ''' </summary>
        Friend Function IsValid() As Boolean
            Return Not String.IsNullOrWhiteSpace(WorkOrderNumber) AndAlso OperationNumber > 0
        End Function

        Public Overrides Function ToString() As String
            Return "Order: " & WorkOrderNumber & " - Operation: " & OperationNumber
        End Function
    End Class
    ''' <summary>
    ''' Codes written to the label-load error record: 0 clears it, 1 marks a failed send, and 2
    ''' marks an order that could not be read or failed validation.
    ''' </summary>
    Private Class LabelLoadErrors
        Public Shared NoError As Integer = 0
        Public Shared UnableToSendToBizTalk As Integer = 1
        Public Shared InvalidOrderFromPlc As Integer = 2
    End Class

#End Region

End Class
