''' <summary>
''' Relays pending SMS messages from the web service to a PLC, one message at a time, through four
''' OPC process parameters whose dictionary keys come from module settings. Each DoWork tick does a
''' single step: if no message is held it fetches one, if the held message is unwritten it writes
''' it, and once written it reads the PLC result and marks the record complete or failed. The tick
''' does nothing while any link is -1 or missing from the dictionary, or while the company setting
''' does not select the PLC as SMS sender. CurrentMessage and its Written flag carry the state
''' between ticks.
''' </summary>
Public Class SmsSenderModule
    Inherits CommunicationModule

    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Dictionary keys into dictProcess_parameters, or -1 when ReloadSettings could not read the
    ''' setting.
    ''' </summary>
    Private phone_number_link As Integer
    Private send_bit_link As Integer
    Private send_result_link As Integer
    Private sms_message_link As Integer

    Private send_bit_link_module_setting As String = "send_bit_link"
    Private phone_number_link_module_setting As String = "phone_number_link"
    Private send_result_link_module_setting As String = "send_result_link"
    Private sms_message_link_module_setting As String = "sms_message_link"

    ''' <summary>
    ''' Last known sender choice, kept unchanged when a refresh fails.
    ''' </summary>
    Private SendSms As Boolean = False

    Private LastCheck As Date = Nothing

    Private SendResultOkValue As Integer = 0
    ''' <summary>
    ''' The send bit holds this value while a send is pending; the PLC changing it is what DoWork
    ''' waits for.
    ''' </summary>
    Private SendBitSendingValue As Integer = 1

    Private CurrentMessage As SmsMessage

    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(10000)

        Me.dictProcess_parameters = dictProcess_parameters

        moduleName = "SmsSenderModule"
        loggFile = moduleName
    End Sub

    Private Function ShouldSendSms() As Boolean
        Try
            ' An unset LastCheck becomes a year ago, so the first call always queries the service.
            If LastCheck = Nothing Then LastCheck = Now.AddYears(-1)
            ' The company setting is re-read at most every ten minutes; in between the cached
            ' SendSms is returned.
            If LastCheck < Now.AddMinutes(-10) Then
                Dim ds As DataSet = objws.fensavo_get_company_buffered(StrCompany_id, StrCompany_key, False)
                If ds_is_valid(ds) Then
                    ' A null sms_sender counts as "scheduler", so only an explicit "plc" enables
                    ' sending.
                    SendSms = IIf(IsDBNull(ds.Tables(0).Rows(0)("sms_sender")), "scheduler", ds.Tables(0).Rows(0)("sms_sender")) = "plc"
                    ' LastCheck advances only after a valid read, so an invalid result or
                    ' exception retries on the next tick.
                    LastCheck = Now
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in ShouldSendSms - Message: " & ex.Message)
        End Try
        Return SendSms
    End Function

    Private Sub GetNextSms()
        Dim ds As DataSet
        Dim dt As DataTable = Nothing
        ds = objws.fensavo_get_new_system_message_emails(StrCompany_id, StrCompany_key)
        If ds_is_valid(ds) Then
            dt = ds.Tables(0)
        End If
        If dt IsNot Nothing Then
            ' Every qualifying row overwrites CurrentMessage, so when several match, the last one
            ' in the table is the one sent.
            For Each dr As DataRow In dt.Rows
                Dim record_no As Integer = dr("record_no")
                Dim company_id As String = dr("company_id")
                Dim trans_time As Date = dr("trans_time")
                Dim message_type As String = dr("message_type")
                Dim message_from As String = IIf(IsDBNull(dr("message_from")), "", dr("message_from"))
                Dim message_to As String = dr("message_to")
                Dim subject As String = dr("subject")
                Dim message As String = dr("message")
                Dim status As String = IIf(IsDBNull(dr("status")), "n", dr("status"))
                Dim status_message As String = IIf(IsDBNull(dr("status_message")), "", dr("status_message"))
                Dim system_message As Boolean = IIf(IsDBNull(dr("system_message")), False, dr("system_message"))
                ' Only this company's sms rows with status n, r1, r2 or r3 in any letter case are
                ' taken.
                If company_id = StrCompany_id AndAlso message_type = "sms" AndAlso (status.ToLower = "n" Or status.ToLower = "r1" Or status.ToLower = "r2" Or status.ToLower = "r3") Then
                    ' Rows older than one day are marked F and never sent; for example, a row
                    ' stamped 25 hours ago is failed here.
                    If trans_time < Now.AddDays(-1) Then
                        objws.fensavo_update_system_message_status(StrCompany_id, StrCompany_key, record_no, "F", "Failed to send message " & Now.ToString("yyyy-MM-dd HH:mm:ss") & vbCrLf & "Message was to old.")
                    Else
                        CurrentMessage = New SmsMessage(record_no, status, message_to, message)
                    End If
                End If
            Next
        End If

    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' A -1 link means its setting failed to load, so no OPC access is attempted.
            If phone_number_link = -1 OrElse send_bit_link = -1 OrElse send_result_link = -1 OrElse sms_message_link = -1 Then Exit Sub
            If dictProcess_parameters.ContainsKey(phone_number_link) = False OrElse dictProcess_parameters.ContainsKey(send_bit_link) = False OrElse dictProcess_parameters.ContainsKey(send_result_link) = False OrElse dictProcess_parameters.ContainsKey(sms_message_link) = False Then Exit Sub


            If Not ShouldSendSms() Then Exit Sub

            If CurrentMessage IsNot Nothing Then

                Dim activeValue As Integer = dictProcess_parameters(send_bit_link).vtqItem.Value

                ' While the send bit still reads 1 the PLC is busy with the previous write, so the
                ' tick only logs. After WriteMessageToPLC sets it, this branch repeats until the
                ' PLC changes the bit, then WaitForPLCResponse runs.
                If activeValue <> SendBitSendingValue Then
                    If CurrentMessage.Written Then
                        WaitForPLCResponse()
                    Else
                        WriteMessageToPLC()
                    End If
                Else
                    OnLoggValue("PLC is currently sending.")
                End If
            Else
                GetNextSms()
            End If
        Catch ex As Exception
            OnLoggValue("Exception in SmsSenderModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub WriteMessageToPLC()
        OnLoggValue("Send " & CurrentMessage.GetSmsMessage & " to " & CurrentMessage.phone_number)
        ' Number and text are written before the send bit, so the PLC has the data in place when
        ' it sees the trigger.
        WriteOpcValue(dictProcess_parameters(phone_number_link), CurrentMessage.phone_number)
        WriteOpcValue(dictProcess_parameters(sms_message_link), CurrentMessage.GetSmsMessage)

        WriteOpcValue(dictProcess_parameters(send_bit_link), SendBitSendingValue)

        ' Marks the write as done, so later ticks read the result instead of writing again.
        CurrentMessage.Written = True
    End Sub

    ''' <summary>
    ''' Called only after the PLC has moved the send bit off 1. A result of 0 marks the record C and
    ''' any other value marks it F.
    ''' </summary>
    Private Sub WaitForPLCResponse()
        Dim result As Integer = -1

        result = CInt(dictProcess_parameters(send_result_link).vtqItem.Value)

        If result = SendResultOkValue Then
            Try
                objws.fensavo_update_system_message_status(StrCompany_id, StrCompany_key, CurrentMessage.record_no, "C", "Message sent " & Now.ToString("yyyy-MM-dd HH:mm:ss") & " Send_result: " & result)
                ' CurrentMessage is cleared only if the status update succeeds; if the update
                ' throws, the message stays written and the next tick reads the result and retries
                ' the update.
                CurrentMessage = Nothing
            Catch ex As Exception
                OnLoggValue("Unable to flag SMS as success. Message: " & ex.Message)
            End Try

        Else
            Try
                objws.fensavo_update_system_message_status(StrCompany_id, StrCompany_key, CurrentMessage.record_no, "F", "Unable to send message - " & Now.ToString("yyyy-MM-dd HH:mm:ss") & " Send_result: " & result)
                CurrentMessage = Nothing
            Catch ex As Exception
                OnLoggValue("Unable to flag SMS as failure. Message: " & ex.Message)
            End Try
        End If
    End Sub


    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("---------- Begin loading settings-------------")
        If ModuleSettings IsNot Nothing Then

            Try
                ' Each link loads on its own, so one bad setting leaves only that link at -1.
                phone_number_link = ModuleSettings.Item(phone_number_link_module_setting)
                OnLoggValue("Phone_number_link: " & phone_number_link)
            Catch ex As Exception
                phone_number_link = -1
                OnLoggValue("Unable to load phone_number_link. Settings is missing or not an integer.")
            End Try


            Try
                send_bit_link = ModuleSettings.Item(send_bit_link_module_setting)
                OnLoggValue("send_bit_link: " & send_bit_link)
            Catch ex As Exception
                send_bit_link = -1
                OnLoggValue("Unable to load send_bit_link. Settings is missing or not an integer.")
            End Try

            Try
                send_result_link = ModuleSettings.Item(send_result_link_module_setting)
                OnLoggValue("send_result_link: " & send_result_link)
            Catch ex As Exception
                send_result_link = -1
                OnLoggValue("Unable to load send_result_link. Settings is missing or not an integer.")
            End Try


            Try
                sms_message_link = ModuleSettings.Item(sms_message_link_module_setting)
                OnLoggValue("sms_message_link: " & sms_message_link)
            Catch ex As Exception
                sms_message_link = -1
                OnLoggValue("Unable to load sms_message_link. Settings is missing or not an integer.")
            End Try


        End If

        OnLoggValue("---------- End loading settings-------------")

    End Sub
    Private Class SmsMessage
        Public record_no As Integer
        Public status As String
        Public phone_number As String
        Public message As String
        Public Written As Boolean

        Private IllegalStrings As String() = {"å", "ä", "ö", "Å", "Ä", "Ö"}

        Private maxMessageLength As Integer = 160

        Public Function GetSmsMessage() As String
            Dim smsMessage As String = GetCleanMessage()
            ' The text is cut to at most 160 characters before conversion.
            Dim smsData As Integer() = StringToASCIIHex(smsMessage, Math.Min(smsMessage.Length, maxMessageLength))

            ' Sets the upper bound to the old length plus 2, so the array grows by three elements.
            ReDim Preserve smsData(smsData.Length + 2)
            ' Shifts every element up one slot, freeing index 0 for the header.
            For i As Integer = smsData.Length - 2 To 0 Step -1
                smsData(i + 1) = smsData(i)
            Next
            ' Header word: 160 in the high byte plus the new length minus one; for example, 5
            ' converted elements grow to 8, giving 160*256+7 = 40967.
            smsData(0) = maxMessageLength * 256 + smsData.Length - 1
            Return ASCIIHexToString(smsData)
        End Function

        Private Function GetCleanMessage() As String
            ' Trims the text and maps å, ä, ö and their capitals to plain a or o, which
            ' GetSmsMessage then truncates and encodes.
            Return message.Trim.Replace("å", "a").Replace("ä", "a").Replace("ö", "o").Replace("Å", "A").Replace("Ä", "A").Replace("Ö", "O")
        End Function

        Public Sub New(record_no As Integer, status As String, phone_number As String, message As String)
            Me.record_no = record_no
            Me.status = status
            Me.phone_number = phone_number
            Me.message = message
            ' A new message starts unwritten, so the next DoWork tick writes it to the PLC.
            Me.Written = False
        End Sub
    End Class

End Class
