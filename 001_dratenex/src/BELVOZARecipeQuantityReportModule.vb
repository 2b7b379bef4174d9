''' <summary>
''' Quantity report handshake. When the PLC event is 1 and the PC event is 0, one piece is reported
''' against the latest work order. The PC event is then set to 1 (next report) or 2 (failed).
''' </summary>
Public Class BELVOZARecipeQuantityReportModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Shared with the caller. It holds one ProcessParameter per link number, and every link field
    ''' below is a key into it. Because the field stores the same dictionary object, other code can
    ''' change values that DoWork and IsFlagSet read.
    ''' </summary>
    Protected dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)

    ''' <summary>
    ''' The value -1 marks the link as unset. IsFlagSet returns False while either event link is -1.
    ''' </summary>
    Private plc_event_link As Integer = -1
    Private vb_event_link As Integer = -1
    ''' <summary>
    ''' These three stay 0 until ReloadSettings runs and become -1 when their setting cannot be
    ''' read. ValidateOPCSettings then lets DoWork go ahead only if -1 is itself a dictionary key.
    ''' </summary>
    Private work_order_number_link As Integer
    Private scrap_station_link As Integer
    Private scrap_code_link As Integer

    ''' <summary>
    ''' These are the setting names that ReloadSettings looks up in ModuleSettings to find each link
    ''' number.
    ''' </summary>
    Private work_order_number_link_module_setting As String = "work_order_number"
    Private scrap_station_module_setting As String = "scrap_station"
    Private scrap_code_module_setting As String = "scrap_code"
    Private vb_event_link_module_setting As String = "vb_event"

    ''' <summary>
    ''' Copied from the ProcessParameter of the PLC event link. It goes into both web service report
    ''' calls.
    ''' </summary>
    Private machine_id As String

    ''' <summary>
    ''' The scrap reason sent is this prefix joined to the code, for example scrap code 12 becomes
    ''' "312".
    ''' </summary>
    Private Scrap_reason_prefix As String = "3"

    'PLC events
    Private Shared PLC_EVENT_NO_REPORT As Integer = 0
    ''' <summary>
    ''' Compared with the cached and the directly read PLC event value in IsFlagSet.
    ''' </summary>
    Private Shared PLC_EVENT_NEW_REPORT As Integer = 1

    'VB (PC) events
    Protected Shared VB_EVENT_REPORT_READY As Integer = 0
    ''' <summary>
    ''' Written to the PC event link after each handshake. Any value other than
    ''' VB_EVENT_REPORT_READY makes IsFlagSet return False until the PC event is 0 again.
    ''' </summary>
    Protected Shared VB_EVENT_NEXT_REPORT As Integer = 1
    Protected Shared VB_EVENT_FAILED_TO_REPORT As Integer = 2

    ''' <summary>
    ''' plc_event_link must already be a key in the dictionary. Otherwise the Item calls below throw
    ''' KeyNotFoundException and the module is never built.
    ''' </summary>
    Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), plc_event_link As Integer)
        MyBase.New(1000)
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "BELVOZARecipeQuantityReportModule"
        ' The log file name joins the module name and the machine id. For example, machine "M1"
        ' gives "BELVOZARecipeQuantityReportModule_M1".
        loggFile = moduleName & "_" & dictProcess_parameters.Item(plc_event_link).Machine_id
        machine_id = dictProcess_parameters.Item(plc_event_link).Machine_id
        Me.plc_event_link = plc_event_link
        VerifyOpcWrite = False
    End Sub

    ''' <summary>
    ''' Each link is read in its own Try. A missing or unconvertible setting sets only that link to
    ''' -1 and logs it, and the other links still load.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings IsNot Nothing Then
            OnLoggValue("------------------Begin load settings------------------------")


            Try
                ' If this stays -1, IsFlagSet returns False on every cycle, so no report is ever
                ' made.
                vb_event_link = CType(ModuleSettings(vb_event_link_module_setting), Integer)
            Catch ex As Exception
                vb_event_link = -1
                OnLoggValue("Missing " & vb_event_link_module_setting & " unable to initialize vb flag.")
            End Try


            Try
                work_order_number_link = CType(ModuleSettings(work_order_number_link_module_setting), Integer)
            Catch ex As Exception
                work_order_number_link = -1
                OnLoggValue("Missing " & work_order_number_link_module_setting & " unable to initialize work order number.")
            End Try

            Try
                ' A -1 here also blocks good-piece reports, because ValidateOPCSettings requires
                ' this link as a key before DoWork reads anything.
                scrap_station_link = CType(ModuleSettings(scrap_station_module_setting), Integer)
            Catch ex As Exception
                scrap_station_link = -1
                OnLoggValue("Missing " & scrap_station_module_setting & " unable to initialize scrap station. No scrap reporting will occurr.")
            End Try

            Try
                scrap_code_link = CType(ModuleSettings(scrap_code_module_setting), Integer)
            Catch ex As Exception
                scrap_code_link = -1
                OnLoggValue("Missing " & scrap_code_module_setting & " unable to initialize scrap code. No scrap reporting will occurr.")
            End Try


            OnLoggValue("------------------End load settings------------------------")
        End If
    End Sub

    ''' <summary>
    ''' Reads the work order, scrap station, scrap code and the value at key 710. It then sends one
    ''' good piece or one scrap piece to the web service and writes the outcome to the PC event.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        MyBase.DoWork(sender, e)

        Try
            ' ValidateOPCSettings runs first so that every dictionary lookup below finds its key.
            If ValidateOPCSettings() AndAlso IsFlagSet() Then
                ' An empty or missing value selects the empty pallet branch below instead of a
                ' report.
                Dim WO_NO As String = dictProcess_parameters(work_order_number_link).vtqItem.Value
                ' Each handshake reports exactly one piece.
                Dim quantity As Double = 1
                ' A value that cannot convert to Integer throws to the outer Catch. No PC event is
                ' written, so it stays 0 and the same handshake is tried again on a later cycle.
                Dim scrap_station As Integer = CType(dictProcess_parameters(scrap_station_link).vtqItem.Value, Integer)
                Dim scrap_code As Integer = CType(dictProcess_parameters(scrap_code_link).vtqItem.Value, Integer)
                Dim testId As Integer = -1

                Try
                    ' Any failure reading record 710 leaves testId at -1, which still goes into
                    ' the report text.
                    testId = CType(dictProcess_parameters(710).vtqItem.Value, Integer)
                Catch ex As Exception
                    testId = -1
                End Try

                ' Logs what was read before any decision, including a testId of -1.
                Dim sb As New Text.StringBuilder
                sb.AppendLine("Received report:")
                sb.AppendLine("work_order_no: " & WO_NO)
                sb.AppendLine("quantity: " & quantity)
                sb.AppendLine("scrap_station: " & scrap_station)
                sb.AppendLine("scrap_code: " & scrap_code)
                sb.AppendLine("testId: " & testId)
                OnLoggValue(sb.ToString)
                ' An empty work order is acknowledged with NEXT_REPORT so the controller can move
                ' on. Nothing is reported.
                If String.IsNullOrEmpty(WO_NO) Then
                    OnLoggValue("Empty pallet received. Do nothing.")
                    WriteOPCFlag(VB_EVENT_NEXT_REPORT)
                Else
                    ' Scrap code 0 means a good piece. Any other code is reported as scrap with
                    ' the prefixed reason.
                    If scrap_code = 0 Then
                        Try
                            ' The remark ends with the testId. For example, a failed read gives
                            ' "Automatic Report. -1".
                            If objws.fensavo_report_on_latest_order(StrCompany_id, StrCompany_key, machine_id, WO_NO, quantity,
                                                                 "OPC", "Automatic Report. " & testId.ToString) Then
                                OnLoggValue("Successfully reported " & quantity)
                                WriteOPCFlag(VB_EVENT_NEXT_REPORT)
                            Else
                                OnLoggValue("Failed to report " & quantity)
                                WriteOPCFlag(VB_EVENT_FAILED_TO_REPORT)
                            End If
                        Catch ex As Exception
                            OnLoggValue("Unable to report " & quantity & ". Message: " & ex.Message)
                            WriteOPCFlag(VB_EVENT_FAILED_TO_REPORT)
                        End Try
                    Else
                        Try
                            ' The reason is built by string concatenation. For example, scrap code
                            ' 5 gives "35". The quantity is still 1.
                            If objws.fensavo_report_scrap_on_latest_order(StrCompany_id, StrCompany_key, machine_id, Scrap_reason_prefix & scrap_code, quantity, True) Then
                                OnLoggValue("Successfully reported " & quantity & " scrap with code " & Scrap_reason_prefix & scrap_code)
                                WriteOPCFlag(VB_EVENT_NEXT_REPORT)
                            Else
                                OnLoggValue("Failed to report " & quantity & " scrap with code " & Scrap_reason_prefix & scrap_code)
                                WriteOPCFlag(VB_EVENT_FAILED_TO_REPORT)
                            End If
                        Catch ex As Exception
                            OnLoggValue("Failed to report " & quantity & " scrap with code " & Scrap_reason_prefix & scrap_code & ". Message: " & ex.Message)
                            WriteOPCFlag(VB_EVENT_FAILED_TO_REPORT)
                        End Try
                    End If
                End If

                ' Runs after every handled handshake, whether it was reported, skipped or failed.
                ' It blocks this worker for two seconds before DoWork returns.
                Threading.Thread.Sleep(2000)
            End If
        Catch ex As Exception
            ' Any exception not caught inside is only logged. No PC event is written, so the
            ' handshake stays open.
            OnLoggValue("Exception in BELVOZARecipeQuantityReportModule - Message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks every link that DoWork reads or writes, so those lookups cannot throw
    ''' KeyNotFoundException.
    ''' </summary>
    Private Function ValidateOPCSettings() As Boolean

        ' The Nothing test must come first because the ContainsKey calls below would throw on a
        ' null dictionary. Key 710 is not checked here because DoWork reads it inside its own Try.
        If dictProcess_parameters Is Nothing Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(plc_event_link) Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(vb_event_link) Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(scrap_code_link) Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(scrap_station_link) Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(work_order_number_link) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Always returns True. A failed write is only logged.
    ''' </summary>
    Protected Function WriteOPCFlag(VALUE As Integer) As Boolean
        ' Uses Item with no key check. Callers need vb_event_link to be a dictionary key, which
        ' DoWork ensures by calling ValidateOPCSettings first.
        If Not WriteOpcValue(dictProcess_parameters.Item(vb_event_link), VALUE) Then
            OnLoggValue("Unable to WriteFlags " & vb_event_link & " to " & VALUE)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Derived classes can override this. The base version acknowledges with VB_EVENT_NEXT_REPORT
    ''' through WriteOPCFlag.
    ''' </summary>
    Protected Overridable Function WriteFlags() As Boolean
        Return WriteOPCFlag(VB_EVENT_NEXT_REPORT)
    End Function

    ''' <summary>
    ''' True only when both the cached subscription values and a direct ReadOpcValue show PLC event
    ''' 1 (new report) and PC event 0 (ready). The cheap cached checks run first and the direct
    ''' reads happen only when those pass.
    ''' </summary>
    Private Function IsFlagSet() As Boolean
        ' Each link is tested for -1, then for the key, then for a missing vtqItem before its
        ' Value is read. This order keeps the Value comparisons from throwing.
        If plc_event_link = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(plc_event_link) Then
            Return False
        ElseIf dictProcess_parameters(plc_event_link).vtqItem Is Nothing Then
            Return False
        ElseIf dictProcess_parameters.Item(plc_event_link).vtqItem.Value <> PLC_EVENT_NEW_REPORT Then
            Return False
        ElseIf vb_event_link = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(vb_event_link) Then
            Return False
        ElseIf dictProcess_parameters(vb_event_link).vtqItem Is Nothing Then
            Return False
        ElseIf dictProcess_parameters.Item(vb_event_link).vtqItem.Value <> VB_EVENT_REPORT_READY Then
            Return False
        Else

            ' Reads both events directly instead of trusting the cached vtqItem values. For
            ' example, a cached PLC event of 1 with a direct read of 0 makes the function return
            ' False.
            Dim vb_event_value As Integer = ReadOpcValue(dictProcess_parameters.Item(vb_event_link))
            Dim plc_event_value As Integer = ReadOpcValue(dictProcess_parameters.Item(plc_event_link))

            ' Each value is logged as the cached value followed by the direct read in brackets.
            OnLoggValue("VB_EVENT: " & dictProcess_parameters.Item(vb_event_link).vtqItem.Value & " (" & vb_event_value.ToString & "), PLC_EVENT: " & dictProcess_parameters.Item(plc_event_link).vtqItem.Value & " (" & plc_event_value & ")")

            ' Both direct reads must match the expected handshake state, PLC event 1 and PC event
            ' 0, before DoWork reports anything.
            If plc_event_value <> PLC_EVENT_NEW_REPORT Then
                Return False
            ElseIf vb_event_value <> VB_EVENT_REPORT_READY Then
                Return False
            Else
                Return True
            End If
        End If
    End Function
End Class
