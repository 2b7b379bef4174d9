' Copies values between pairs of process parameters: each setting maps a source record number to a
' target record number, and a background run writes the source value to the target through the OPC
' write whenever the two differ. A run starts on the periodic timer or as soon as a source
' parameter reports a change, and a change also restarts the timer. The mapping is rebuilt in
' ReloadSettings, and until it holds entries every change is ignored. The parameter dictionary is
' the caller's own instance, read here on the worker thread.
Imports System.ComponentModel
Public Class ActionListModule
    Inherits CommunicationModule

    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String
    Private machine_id As String
    ''' <summary>
    ''' Source record number to target record number, built from every setting except the write
    ''' interval.
    ''' </summary>
    Private dictWrite_mapping As New Dictionary(Of Integer, Integer)
    Private process_value_record_link As Integer
    Private write_interval_seconds_setting_name As String = "write_interval_seconds"

    Public ReadOnly Property MachineId() As String
        Get
            Return machine_id
        End Get
    End Property

    ''' <summary>
    ''' Stopping and starting restarts the countdown, so after a change-triggered run the next
    ''' periodic run waits a full interval.
    ''' </summary>
    Sub ResetTimer()
        tmrTimer.Stop()
        tmrTimer.Start()
    End Sub

    Public Sub New(machine_id As String, process_value_record_link As Integer, connection_string As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        ' The 60000 ms (60 s) interval stays until a positive write_interval_seconds setting
        ' replaces it.
        MyBase.New(60000)
        Me.machine_id = machine_id
        Me.connection_string = connection_string
        Me.dictProcess_parameters = dictProcess_parameters
        Me.process_value_record_link = process_value_record_link
        moduleName = "ActionListModule"
        loggFile = moduleName & "_" & machine_id
        VerifyOpcWrite = False
    End Sub

    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            ' Only a change to a source record starts a run; changes to targets or unmapped
            ' records are ignored but still return True.
            If IsReadValue(processValue.Record_no) Then
                OnLoggValue("Processvalue " & processValue.Record_no & " has changed. Start write thread.")
                StartWorker()
                ResetTimer()
            End If

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in ActionListModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Function IsReadValue(record_no As Integer) As Boolean
        If dictWrite_mapping Is Nothing Then Return False
        If dictWrite_mapping.Count = 0 Then Return False

        Return dictWrite_mapping.ContainsKey(record_no)
    End Function

    ''' <summary>
    ''' Each pair is checked separately: a missing record or an empty source value is logged and
    ''' skipped, and an exception is caught inside the loop so the remaining pairs still run.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            For Each item As KeyValuePair(Of Integer, Integer) In dictWrite_mapping
                Try
                    If dictProcess_parameters.ContainsKey(item.Key) And dictProcess_parameters.ContainsKey(item.Value) Then
                        If dictProcess_parameters(item.Key).vtqItem IsNot Nothing Then
                            ' A write happens when the target has no value yet or its value
                            ' differs. For example, source 5 and target 3 gives a write of 5,
                            ' while 5 and 5 gives none, so a run with no changes writes nothing.
                            If dictProcess_parameters(item.Value).vtqItem Is Nothing OrElse dictProcess_parameters(item.Value).vtqItem.Value <> dictProcess_parameters(item.Key).vtqItem.Value Then
                                Dim WriteThis As Object = dictProcess_parameters(item.Key).vtqItem.Value
                                If dictProcess_parameters(item.Value).vtqItem Is Nothing Then
                                    OnLoggValue("ActionListModule, write " & WriteThis & " to " & item.Value & " (current value: Nothing)")
                                Else
                                    OnLoggValue("ActionListModule, write " & WriteThis & " to " & item.Value & " (current value: " & dictProcess_parameters(item.Value).vtqItem.Value & ")")
                                End If
                                ' A failed write is only logged, and the pair is tried again on
                                ' the next run if the values still differ.
                                If Not WriteOpcValue(dictProcess_parameters(item.Value), WriteThis) Then
                                    OnLoggValue("Unable to write " & WriteThis.ToString & " to " & dictProcess_parameters(item.Key).Parameter_name)
                                End If
                            End If
                        Else
                            OnLoggValue("ActionListModule, " & item.Key & " has nothing value")
                        End If
                    Else
                        OnLoggValue("Read or write value is missing from subscribed values.")
                    End If

                Catch ex As Exception
                    OnLoggValue("Exception in ActionListModule - DoWork, when writing: " & ex.Message)
                End Try
            Next
        Catch ex As Exception
            OnLoggValue("Exception in ActionListModule - DoWork, message: " & ex.Message)
        End Try
    End Sub


    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        ' Cleared first, so entries removed from the settings stop being written, and a module
        ' with no settings has an empty mapping and never writes.
        dictWrite_mapping.Clear()
        If ModuleSettings IsNot Nothing Then
            For Each setting As KeyValuePair(Of String, String) In ModuleSettings
                Try
                    If setting.Key <> write_interval_seconds_setting_name Then
                        ' Key and value are converted from String to Integer here. A non-numeric
                        ' entry, or two keys that convert to the same number such as "7" and "07",
                        ' throws, and that entry is logged and skipped.
                        dictWrite_mapping.Add(setting.Key, setting.Value)
                        OnLoggValue("ReloadSettings, " & setting.Key & " -> " & setting.Value)
                    End If
                Catch ex As Exception
                    OnLoggValue("Unable to load " & setting.Key & " " & setting.Value & ". Exception message: " & ex.Message)
                End Try
            Next

            Try
                If ModuleSettings.ContainsKey(write_interval_seconds_setting_name) Then
                    Dim write_interval_seconds As Integer = Integer.Parse(ModuleSettings(write_interval_seconds_setting_name))
                    ' Zero or negative values keep the current interval; "30" gives 30000 ms.
                    If write_interval_seconds > 0 Then
                        tmrTimer.Interval = write_interval_seconds * 1000
                    End If
                End If
                OnLoggValue("Timer interval set to " & (tmrTimer.Interval / 1000))

            Catch ex As Exception
                ' A parse failure leaves the interval as it was before this reload.
                OnLoggValue("Unable to load " & write_interval_seconds_setting_name & ". Use " & (tmrTimer.Interval / 1000) & " as default.")
            End Try

        End If
    End Sub


End Class
