' Turns RFID tag readings into sign-in attempts at a machine. ProcessValueChanged queues changes
' of the login record given to the constructor. DoWork drains the queue, skips each parameter's
' first update, and passes the rest to HandleLoginAttempt. That method converts the tag's hex
' value to a decimal pin code with GetPinCode and sends it in a sign_in_at_machine request. When
' the server rejects the sign-in, it records an event. Pin codes reach the log only through
' MaskPinCode.
Imports System.Globalization
Public Class RFIDModule
    Inherits CommunicationModule

    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    Private login_attempt_link As Integer
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)


    ''' <summary>
    ''' Only the text before the first "&gt;" in the tag value is used as the card code.
    ''' </summary>
    Private separator_char As String = ">"

    Public Sub New(ByVal machine_id As String, ByVal record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id

        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "RFIDModule"
        Me.loggFile = moduleName & "_" & machine_id & "_" & record_link

        Me.login_attempt_link = record_link
        queueProcess_parameter_changes.MaxSize = 1000
    End Sub

    ''' <summary>
    ''' Queues only changes of the login record; returns False on every path.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If Not processValue Is Nothing Then
                If processValue.Record_no = login_attempt_link Then
                    queueProcess_parameter_changes.addValue(processValue)
                Else
                    Return False
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in PalletChangeModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        If Not ModuleSettings Is Nothing Then
            OnLoggValue("-----Start loading module settings-----")

            OnLoggValue("-----Stop loading module settings-----")
        End If
    End Sub


    ''' <summary>
    ''' Reads the current value from the shared dictionary, not the queued copy, and converts the
    ''' leading hex part to decimal. Example: "1A2B&gt;..." gives &amp;H1A2B = 6699. Non-hex text or
    ''' a value too large for 64 bits throws; HandleLoginAttempt turns that into an empty code.
    ''' </summary>
    Private Function GetPinCode() As String
        Dim retval As String
        Dim rfidData As String = dictProcess_parameters(login_attempt_link).vtqItem.Value.ToString
        If Not String.IsNullOrEmpty(rfidData) Then
            Dim rfidHexValue As String = rfidData.Split(separator_char)(0)
            retval = CULng("&H" & rfidHexValue).ToString(CultureInfo.InvariantCulture)
        Else
            retval = ""
        End If
        Return retval
    End Function

    ''' <summary>
    ''' Logs show only whether a code exists: empty in gives empty out, and anything else gives four
    ''' asterisks.
    ''' </summary>
    Private Function MaskPinCode(ByVal pinCode As String) As String
        If String.IsNullOrEmpty(pinCode) Then Return ""
        Return "****"
    End Function

    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            If dictProcess_parameters Is Nothing Then Exit Sub

            Dim processParameter As ProcessParameter = queueProcess_parameter_changes.Pop
            While Not processParameter Is Nothing
                ' A parameter whose Update_Counter is 0 or 1 is skipped without a sign-in attempt.
                If processParameter.Update_Counter <= 1 Then
                    OnLoggValue("DoWork - First change. Skip login.")
                Else
                    If processParameter.Record_no = login_attempt_link Then
                        HandleLoginAttempt(processParameter)
                    End If
                End If
                processParameter = queueProcess_parameter_changes.Pop
            End While
        Catch ex As Exception
            OnLoggValue("Exception in PinCodeModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub HandleLoginAttempt(ByVal processParameter As ProcessParameter)
        Try
            OnLoggValue("DoWork - " & processParameter.Record_no & " - " & processParameter.Parameter_name & " changed.")
            Dim pinCode As String
            Try
                pinCode = GetPinCode()
            Catch ex As Exception
                pinCode = ""
                OnLoggValue("DoWork - Unable to parse PinCode. Message: " & ex.Message)
            End Try

            OnLoggValue("DoWork - PinCode parse to: " & MaskPinCode(pinCode))
            OnLoggValue("DoWork - Handle login attempt using pin_code: " & MaskPinCode(pinCode))

            ' A tag value of 0 parses to "0" and is ignored, as is the empty result of a failed
            ' parse.
            If pinCode <> "0" Then
                If Not String.IsNullOrEmpty(pinCode) Then
                    OnLoggValue("Try to login with pin_code: " & MaskPinCode(pinCode))
                    Dim fensavoData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sign_in_at_machine)
                    fensavoData.AddValue("machine_id", machine_id)
                    fensavoData.AddValue("pincode", pinCode)
                    OnLoggValue("Login with following call: sign_in_at_machine, machine_id " & machine_id)
                    Dim td As FensavoReturnData = fensavoData.Execute
                    OnLoggValue("Response: " & td.ToString)
                    If td.ValidReturnData = True Then
                        OnLoggValue("Successfully logged in with pin_code " & MaskPinCode(pinCode))
                    Else
                        OnLoggValue("Failed to log in with pin_code " & MaskPinCode(pinCode))
                        ' On rejection, an event carrying the server's call_message, the login
                        ' record and the machine id is created through the web service; a
                        ' successful sign-in is only logged.
                        objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), td.call_message, "", login_attempt_link, Me.machine_id, "RFIDModule")
                    End If
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in PinCodeModule - HandleLoginAttempt, message: " & ex.Message)
        End Try
    End Sub
End Class
