' Fetches an SSCC number for the pallet currently being built and writes it to a control-side item
' when requested. A change on the request record starts the worker through ProcessValueChanged.
' DoWork then checks that all three record links exist in the shared dictionary and that the
' request reads True. After that it reads the first running order on the machine and the active
' pallet number. It runs a stored procedure built from those values and writes a non-empty result
' back. Two of the links come from the module settings, so ReloadSettings must have populated them
' before any number can be produced.
Imports System.Threading

Public Class SSCCFromJeevesModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Shared with the caller and keyed by record number; all three link fields below index into
    ''' it.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Dim machine_id As String
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)

    ''' <summary>
    ''' Fixed at construction from record_no; changes on this record are what start the worker.
    ''' </summary>
    Private request_pallet_label_sscc_link As Integer = -1

    ''' <summary>
    ''' Set from settings; the generated SSCC string is written to this record.
    ''' </summary>
    Private requested_new_sscc_link As Integer = -1
    Private requested_new_sscc_link_module_settings As String = "requested_new_sscc_link"

    ''' <summary>
    ''' Set from settings; this record's value supplies the pallet number sent to the stored
    ''' procedure.
    ''' </summary>
    Private pallet_trace_no_active_order_link As Integer = -1
    Private pallet_trace_no_active_order_link_module_settings As String = "pallet_trace_no_active_order_link"

    Private connection_string As String


    Public Sub New(ByVal record_no As Integer, ByVal machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String)
        MyBase.New(1000)
        MyClass.machine_id = machine_id
        MyClass.dictProcess_parameters = dictProcess_parameters
        MyClass.moduleName = "SSCCFromJeevesModule"
        MyClass.loggFile = moduleName & "_" & MyClass.machine_id
        MyClass.queueProcess_parameter_changes.MaxSize = 100
        MyClass.VerifyOpcWrite = False

        MyClass.connection_string = connection_string

        MyClass.request_pallet_label_sscc_link = record_no

    End Sub

    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            ' Only the request record triggers work, and every path returns False whether or not
            ' the worker was started.
            If processValue.Record_no = request_pallet_label_sscc_link Then
                StartWorker()
            Else
                Return False
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings.")
        If MyClass.ModuleSettings Is Nothing = False Then

            Try
                If MyClass.ModuleSettings.ContainsKey(requested_new_sscc_link_module_settings) Then
                    ' A missing key resets the link to -1, which makes LinksInitiated fail. A
                    ' value that cannot convert throws and leaves the previous link unchanged.
                    requested_new_sscc_link = MyClass.ModuleSettings.Item(requested_new_sscc_link_module_settings)
                Else
                    requested_new_sscc_link = -1
                End If
            Catch ex As Exception
                OnLoggValue(requested_new_sscc_link_module_settings & " is missing or wrong format. Message: " & ex.Message)
            End Try
            OnLoggValue(requested_new_sscc_link_module_settings & ": " & requested_new_sscc_link)

            Try
                If MyClass.ModuleSettings.ContainsKey(pallet_trace_no_active_order_link_module_settings) Then
                    pallet_trace_no_active_order_link = MyClass.ModuleSettings.Item(pallet_trace_no_active_order_link_module_settings)
                Else
                    ' The same rule applies as for requested_new_sscc_link: absent gives -1, and a
                    ' bad format keeps the old value.
                    pallet_trace_no_active_order_link = -1
                End If
            Catch ex As Exception
                OnLoggValue(pallet_trace_no_active_order_link_module_settings & " is missing or wrong format. Message: " & ex.Message)
            End Try
            OnLoggValue(pallet_trace_no_active_order_link_module_settings & ": " & pallet_trace_no_active_order_link)

        End If
    End Sub

    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try

            If dictProcess_parameters Is Nothing Then
                Exit Sub
            End If

            ' A -1 link from settings is normally not a dictionary key, so nothing is loaded until
            ' both settings are configured.
            If LinksInitiated() = False Then
                Exit Sub
            End If

            ' If the request item has no vtqItem, the read throws a NullReferenceException, which
            ' the Catch below logs.
            If ShouldLoadSSCCNumber() Then
                OnLoggValue("Loading SSCCNumber")
                ' The one-second pauses on either side of the load mean each handled request
                ' occupies the worker for at least two seconds.
                Thread.Sleep(1000)

                LoadSSCCNumberToPLC()

                Thread.Sleep(1000)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadSSCCNumberToPLC()
        Dim ignore_last_op As Boolean = True
        Dim WorkOrdersRunningOnMachine As DataSet = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
        If ds_is_valid(WorkOrdersRunningOnMachine) Then
            ' ignore_last_op is True, so this branch is taken whenever a valid order dataset
            ' exists. VB's non-short-circuit Or still evaluates the last_op lookup on the first
            ' row.
            If ignore_last_op Or CBool(IIf(IsDBNull(WorkOrdersRunningOnMachine.Tables(0).Rows(0)("last_op")), False, WorkOrdersRunningOnMachine.Tables(0).Rows(0)("last_op"))) Then
                ' Only the first row is used, so when several orders are running, the first
                ' returned one determines the SSCC.
                Dim work_order_no As Integer = WorkOrdersRunningOnMachine.Tables(0).Rows(0)("work_order_no")
                Dim operation_number As Integer = WorkOrdersRunningOnMachine.Tables(0).Rows(0)("op_number")

                ' The pallet number is read live from the active-order trace item and converted
                ' with CInt.
                Dim pallet_number As Integer = CInt(dictProcess_parameters.Item(pallet_trace_no_active_order_link).vtqItem.Value)

                Dim sscc_number As String = LoadSSCCNumberFromJeeves(work_order_no, operation_number, pallet_number)
                OnLoggValue("SSCC-number: " & sscc_number)
                ' LoadSSCCNumberFromJeeves returns Nothing when the query yields no valid dataset,
                ' and IsNullOrEmpty treats that the same as an empty string.
                If String.IsNullOrEmpty(sscc_number) = False Then
                    WriteOpcValue(dictProcess_parameters.Item(requested_new_sscc_link), sscc_number)
                Else
                    OnLoggValue("SSCNumber generated is empty")
                End If
            Else
                OnLoggValue("Not running lastOp. No SSCC number generated.")
            End If
        Else
            OnLoggValue("No orders currently running")
        End If
    End Sub

    Private Function LinksInitiated() As Boolean
        ' AndAlso stops at the first missing key, so the result is True only when the request,
        ' target and pallet records all exist.
        Return dictProcess_parameters.ContainsKey(request_pallet_label_sscc_link) AndAlso
               dictProcess_parameters.ContainsKey(requested_new_sscc_link) AndAlso
               dictProcess_parameters.ContainsKey(pallet_trace_no_active_order_link)
    End Function

    Private Function ShouldLoadSSCCNumber() As Boolean
        ' Compares the item value with True using VB's loose comparison, so a value such as the
        ' string "True" also qualifies.
        Return dictProcess_parameters.Item(request_pallet_label_sscc_link).vtqItem.Value = True
    End Function

    Private Function LoadSSCCNumberFromJeeves(work_order_no As Integer, operation_number As Integer, pallet_number As Integer) As String
        OnLoggValue("Generating SSCNumber with work_order_no: " & work_order_no & ", operation_number: " & operation_number & ", pallet_number: " & pallet_number)

        ' The integers are concatenated into the call text. For work order 73291, operation 10 and
        ' pallet 5, the query ends in "1, 73291, 10, 5".
        Dim q As String = "exec [erpsql01.example].[Plant_Jeeves_Prod].dbo.[q_GS1_GetSSCC] 1, " & work_order_no & ", " & operation_number & ", " & pallet_number
        OnLoggValue("SQL: " & q)
        ' Runs the query against connection_string with a timeout of 15; the q_SSCC column of the
        ' first row holds the result.
        Dim ds As DataSet = ExecuteSqlQuery(q, connection_string, "", "NewDataTable", 15)
        If ds_is_valid(ds) Then
            Return ds.Tables(0).Rows(0)("q_SSCC")
        End If
        Return Nothing

    End Function

    Private Function ReportBoxToJeeves(work_order_no As Integer, operation_number As Integer, pallet_number As Integer, pallet_quantity As Integer) As String
        OnLoggValue("Generating SSCNumber with work_order_no: " & work_order_no & ", operation_number: " & operation_number & ", pallet_number: " & pallet_number)

        Dim q As String = "exec [erpsql01.example].[Plant_Jeeves_Prod].dbo.[q_GS1_AntalPerPall_rapp] 1, 73291, 10, 900, 500.4"
        OnLoggValue("SQL: " & q)
        Dim ds As DataSet = ExecuteSqlQuery(q, connection_string, "", "NewDataTable", 15)
        If ds_is_valid(ds) Then
            Return ds.Tables(0).Rows(0)("q_SSCC")
        End If
        Return Nothing

    End Function

End Class
