' Watches a pallet-done flag among shared process parameters and, once it is set, turns it into a
' printed pallet flag and a quantity report to the ERP database. Each DoWork pass checks
' IsFlagSet, which first needs IsLinksSet, so the constructor's done link and the five links
' loaded by ReloadSettings must all exist as dictionary keys before anything happens. When the
' flag is set, the pass fetches the running order and reads the trace numbers, tube count and
' pallet number from the parameters. It then sends a print request, calls ReportPalletToJeeves,
' and writes the done-response parameter only if that report succeeds.
' printed_unreported_pallet_key carries state between passes, so a pallet whose print succeeded
' but whose report failed is reported again without a second print.
Imports System.Text

''' <summary>
''' Module that is suppose to be used to print pallet flags.
''' </summary>
Public Class FronAutomationPrintPallet
    Inherits CommunicationModule

    ''' <summary>
    ''' Shared by reference with the caller, so values read here are whatever the caller last stored
    ''' in each ProcessParameter's vtqItem.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private pallet_done_record_link As Integer
    Private pallet_done_response_record_link As Integer
    Private pallet_done_response_record_link_module_setting As String = "pallet_done_response_record_link"
    Private pallet_number_of_tubes_record_link As Integer
    Private pallet_number_of_tubes_record_link_module_setting As String = "pallet_number_of_tubes_record_link"
    Private pallet_first_trace_number_record_link As Integer
    Private pallet_first_trace_number_record_link_module_setting As String = "pallet_first_trace_number_record_link"
    Private pallet_last_trace_number_record_link As Integer
    Private pallet_last_trace_number_record_link_module_setting As String = "pallet_last_trace_number_record_link"
    ''' <summary>
    ''' Starts at -1, while the other links loaded by ReloadSettings default to 0. Until this
    ''' setting is loaded, IsLinksSet only passes if the dictionary holds key -1.
    ''' </summary>
    Private pallet_trace_no_active_order_link As Integer = -1
    Private pallet_trace_no_active_order_link_module_settings As String = "pallet_trace_no_active_order_link"
    Private machine_id As String
    Private connection_string As String
    ''' <summary>
    ''' Holds "card|pallet" for a pallet whose flag was printed but whose report is not yet
    ''' confirmed; it is Nothing when no such pallet is pending.
    ''' </summary>
    Private printed_unreported_pallet_key As String = Nothing

    Public Sub New(ByVal record_no As Integer, ByVal machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByVal connection_string As String)
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "FrontAutomationPrintPallet"
        loggFile = Me.moduleName & "_" & Me.machine_id
        VerifyOpcWrite = False
        Me.pallet_done_record_link = record_no
        Me.connection_string = connection_string

    End Sub

    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings.")
        ' Each link is read the same way. A missing key keeps the current value, and a value CInt
        ' cannot convert is logged and also keeps the current value, so the log line after each
        ' block shows the link actually in effect.
        If Not ModuleSettings Is Nothing Then
            If ModuleSettings.ContainsKey(Me.pallet_done_response_record_link_module_setting) Then
                Try
                    Me.pallet_done_response_record_link = CInt(ModuleSettings.Item(Me.pallet_done_response_record_link_module_setting))
                Catch ex As Exception
                    OnLoggValue("Exception when getting " & Me.pallet_done_response_record_link_module_setting & " in ReloadSettings, message: " & ex.Message)
                End Try
            End If
            OnLoggValue("pallet_done_response_record_link - " & Me.pallet_done_response_record_link)
            If ModuleSettings.ContainsKey(Me.pallet_first_trace_number_record_link_module_setting) Then
                Try
                    Me.pallet_first_trace_number_record_link = CInt(ModuleSettings.Item(Me.pallet_first_trace_number_record_link_module_setting))
                Catch ex As Exception
                    OnLoggValue("Exception when getting " & Me.pallet_first_trace_number_record_link_module_setting & " in ReloadSettings, message: " & ex.Message)
                End Try
            End If
            OnLoggValue("pallet_first_trace_number_record_link - " & Me.pallet_first_trace_number_record_link)

            If ModuleSettings.ContainsKey(Me.pallet_last_trace_number_record_link_module_setting) Then
                Try
                    Me.pallet_last_trace_number_record_link = CInt(ModuleSettings.Item(Me.pallet_last_trace_number_record_link_module_setting))
                Catch ex As Exception
                    OnLoggValue("Exception when getting " & Me.pallet_last_trace_number_record_link_module_setting & " in ReloadSettings, message: " & ex.Message)
                End Try
            End If
            OnLoggValue("pallet_last_trace_number_record_link - " & Me.pallet_last_trace_number_record_link)

            If ModuleSettings.ContainsKey(Me.pallet_number_of_tubes_record_link_module_setting) Then
                Try
                    Me.pallet_number_of_tubes_record_link = CInt(ModuleSettings.Item(Me.pallet_number_of_tubes_record_link_module_setting))
                Catch ex As Exception
                    OnLoggValue("Exception when getting " & Me.pallet_number_of_tubes_record_link_module_setting & " in ReloadSettings, message: " & ex.Message)
                End Try
            End If
            OnLoggValue("pallet_number_of_tubes_record_link - " & Me.pallet_number_of_tubes_record_link)

            If ModuleSettings.ContainsKey(Me.pallet_trace_no_active_order_link_module_settings) Then
                Try
                    Me.pallet_trace_no_active_order_link = CInt(ModuleSettings.Item(Me.pallet_trace_no_active_order_link_module_settings))
                Catch ex As Exception
                    OnLoggValue("Exception when getting " & Me.pallet_trace_no_active_order_link_module_settings & " in ReloadSettings, message: " & ex.Message)
                End Try
            End If
            OnLoggValue("pallet_trace_no_active_order_link - " & Me.pallet_trace_no_active_order_link)

        End If
    End Sub

    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' Returns False until every link is present and the done value is non-null, so an
            ' unconfigured module does nothing on each pass.
            If Me.IsFlagSet() = True Then
                ' The order and counter values are read only after this three-second pause, so
                ' they reflect the parameters as they stand then, not at the moment the flag was
                ' seen.
                Threading.Thread.Sleep(3000)
                Dim ds_order As DataSet = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, Me.machine_id, False)
                ' Only the first row of the first table is used; if several orders run on the
                ' machine, the others are ignored.
                If ds_is_valid(ds_order) = True Then
                    Dim swedish_card As String = ds_order.Tables(0).Rows(0)("card_no")
                    Dim swedish_work_order_no As String = ds_order.Tables(0).Rows(0)("work_order_no")
                    Dim swedish_op_no As Integer = ds_order.Tables(0).Rows(0)("op_number")
                    ' These Item lookups cannot miss, because IsLinksSet has already confirmed
                    ' every key. The values are converted implicitly, so a non-numeric value
                    ' throws and ends up in the catch below.
                    Dim first_box As Integer = Me.dictProcess_parameters.Item(Me.pallet_first_trace_number_record_link).vtqItem.Value
                    Dim last_box As Integer = Me.dictProcess_parameters.Item(Me.pallet_last_trace_number_record_link).vtqItem.Value
                    Dim sb_other As New StringBuilder
                    sb_other.Append("FirstBox: " & first_box).Append(", LastBox: " & last_box)
                    Dim bjsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.print_pallet_flag)
                    Dim number_of_tubes As Double = Me.dictProcess_parameters.Item(Me.pallet_number_of_tubes_record_link).vtqItem.Value
                    Dim document_type As String = "nice_label"
                    Dim pallet_flag_type As String = "pallet_flag"
                    Dim number_of_copies As Integer = 1
                    Dim pallet_no As Integer = Me.dictProcess_parameters.Item(Me.pallet_trace_no_active_order_link).vtqItem.Value
                    ' A DBNull factor becomes 1. For example, 120 tubes with factor 0.5 are
                    ' reported to the ERP as 60, and with no factor as 120. The good_qty sent for
                    ' printing stays the raw tube count.
                    Dim alternative_unit_recalc_factor As Double = IIf(IsDBNull(ds_order.Tables(0).Rows(0)("alternative_unit_recalc_factor")) = True, 1, ds_order.Tables(0).Rows(0)("alternative_unit_recalc_factor"))
                    sb_other.Append(", Pallet_no: " & pallet_no)
                    bjsd.AddValue("card_no", swedish_card)
                    bjsd.AddValue("good_qty", number_of_tubes)
                    bjsd.AddValue("pallet_flag_good_machine_resp", machine_id)
                    bjsd.AddValue("machine_id", machine_id)
                    bjsd.AddValue("document_type", document_type)
                    bjsd.AddValue("pallet_flag_type", pallet_flag_type)
                    bjsd.AddValue("number_of_copies", number_of_copies)
                    bjsd.AddValue("pallet_other_info_1", sb_other.ToString())

                    ' For example, card "A12" and pallet 7 give "A12|7"; the same card and pallet
                    ' number seen again while unconfirmed are treated as the same pallet.
                    Dim pallet_key As String = swedish_card & "|" & pallet_no
                    Dim already_printed As Boolean = (pallet_key = Me.printed_unreported_pallet_key)
                    Dim rd As FensavoReturnData = Nothing
                    If Not already_printed Then
                        OnLoggValue("DoWork - Send: " & bjsd.ToString)
                        rd = bjsd.Execute
                        OnLoggValue("DoWork - Return: " & rd.ToString)
                    End If
                    ' OrElse short-circuits, so rd, which stays Nothing on a retry, is only read
                    ' when a print request was actually sent.
                    If already_printed OrElse rd.ValidReturnData Then
                        If already_printed Then
                            OnLoggValue("Pallet flag already printed, retrying report.")
                        Else
                            OnLoggValue("Pallet flag printed.")
                        End If
                        ' Stored before the report, so that if the report fails, the next pass
                        ' that still sees the flag set skips straight to reporting.
                        Me.printed_unreported_pallet_key = pallet_key
                        ' work_order_no is a String here but the parameter is Integer, so it is
                        ' converted on the call. A non-numeric value throws and is logged by the
                        ' outer catch, with the key already stored.
                        If Me.ReportPalletToJeeves(swedish_work_order_no, swedish_op_no, pallet_no, number_of_tubes * alternative_unit_recalc_factor) = True Then
                            OnLoggValue("Pallet reported to jeeves")
                            ' The confirmation is written only when both the print and the ERP
                            ' report succeed. Otherwise the done flag is left as it is, so a later
                            ' pass that still sees it set reports the same pallet again without
                            ' printing it again.
                            Me.WriteOpcValue(Me.dictProcess_parameters.Item(Me.pallet_done_response_record_link), True)
                            ' Cleared only after the response is written, which lets a later
                            ' pallet with the same card and number be printed again.
                            Me.printed_unreported_pallet_key = Nothing
                        Else
                            OnLoggValue("Failed to report pallet to jeeves")
                        End If
                        Threading.Thread.Sleep(500)
                    Else
                        ' Reached only when a request was sent, so rd is set here. The key is not
                        ' stored, so the next pass with the flag still set sends the print request
                        ' again.
                        OnLoggValue("Unable to print pallet flag. Message: " & rd.call_message)
                    End If
                Else
                    OnLoggValue("No order is currently running. Unable to print flag.")
                End If
            End If
        Catch ex As Exception
            ' Any failure is logged and swallowed. The done response is not written, so the next
            ' pass retries as long as the flag stays set.
            OnLoggValue("Exception in " & Me.moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The quantity passed in is already scaled by the order's recalc factor; the first procedure
    ''' argument is always the literal 1.
    ''' </summary>
    Private Function ReportPalletToJeeves(ByVal work_order_no As Integer, ByVal operation_number As Integer, ByVal pallet_number As Integer, ByVal quantity As Double) As Boolean
        Try
            Dim strSQL As String = "exec [erp-sql.example].[Jeeves_Prod].dbo.[q_GS1_AntalPerPall_rapp] 1, " & work_order_no & ", " & operation_number & ", " & pallet_number & ", " & DoubleToString(quantity)
            OnLoggValue("Report pallet to jeeves using SQL: " & strSQL)
            ' Success depends only on getting a DataSet back, not on its contents.
            Dim dsRet As DataSet = ExecuteSqlQuery(strSQL, Me.connection_string, "", "NewDataTable", 15)
            OnLoggValue("dsRet is nothing " & (dsRet Is Nothing).ToString)
            Return Not dsRet Is Nothing
        Catch ex As Exception
            OnLoggValue("Exception in ReportPalletToJeeves, message: " & ex.Message)
        End Try
        ' Reached only after an exception has been caught and logged.
        Return False
    End Function

    Private Function IsFlagSet() As Boolean
        If Not Me.IsLinksSet Then Return False
        If dictProcess_parameters.Item(pallet_done_record_link).vtqItem Is Nothing Then Return False
        If dictProcess_parameters.Item(pallet_done_record_link).vtqItem.Value Is Nothing Then Return False
        ' The stored value is converted implicitly to Boolean, so a value that cannot convert
        ' throws, and DoWork's catch logs it.
        Return dictProcess_parameters.Item(pallet_done_record_link).vtqItem.Value
    End Function

    ''' <summary>
    ''' All six links must exist as dictionary keys; a single missing one keeps the module idle
    ''' without any log entry.
    ''' </summary>
    Private Function IsLinksSet()
        If dictProcess_parameters Is Nothing Then Return False
        If Not dictProcess_parameters.ContainsKey(pallet_done_record_link) Then Return False
        If Not dictProcess_parameters.ContainsKey(pallet_done_response_record_link) Then Return False
        If Not dictProcess_parameters.ContainsKey(pallet_number_of_tubes_record_link) Then Return False
        If Not dictProcess_parameters.ContainsKey(pallet_first_trace_number_record_link) Then Return False
        If Not dictProcess_parameters.ContainsKey(pallet_last_trace_number_record_link) Then Return False
        If Not dictProcess_parameters.ContainsKey(pallet_trace_no_active_order_link) Then Return False
        Return True
    End Function

End Class
