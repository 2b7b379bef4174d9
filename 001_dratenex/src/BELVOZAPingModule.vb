''' <summary>
''' Copies an integer process value from one record (the read link) to another record (the write
''' link, taken from the "write" module setting). ProcessValueChanged caches each new read value and
''' starts the background worker only when the value differs from the cached one. DoWork then writes
''' the cached value through OPC, unless it is -1 or equals the value last written. -1 serves as the
''' "no value" marker for both cached values, so nothing is written until a valid read arrives.
''' </summary>
Public Class BELVOZAPingModule
    Inherits CommunicationModule

    Protected dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)

    Private read_record_link As Integer = -1

    Private write_record_link As Integer = -1
    Private write_record_link_module_setting As String = "write"
    Private machine_id As String

    Private last_read_value As Integer = -1
    Private last_write_value As Integer = -1

    ''' <summary>
    ''' Item throws if read_record_link is not a key, so the read record must be in the dictionary
    ''' before the module is built.
    ''' </summary>
    Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), read_record_link As Integer)
        MyBase.New(1000)
        VerifyOpcWrite = False
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "BELVOZAPingModule"
        loggFile = moduleName & "_" & dictProcess_parameters.Item(read_record_link).Machine_id & "_" & read_record_link
        machine_id = dictProcess_parameters.Item(read_record_link).Machine_id
        Me.read_record_link = read_record_link
    End Sub


    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings IsNot Nothing Then
            OnLoggValue("------------------Begin load settings------------------------")


            Try
                ' A missing or non-integer setting leaves the write link at -1, and DoWork only
                ' writes when that link is a dictionary key.
                write_record_link = CType(ModuleSettings(write_record_link_module_setting), Integer)
            Catch ex As Exception
                write_record_link = -1
                OnLoggValue("Missing " & write_record_link_module_setting & " unable to initialize ping.")
            End Try

            OnLoggValue("------------------End load settings------------------------")
        End If
    End Sub

    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue.Record_no = read_record_link Then
                Dim this_value As Integer = CType(processValue.vtqItem.Value, Integer)
                OnLoggValue("Read value changed to " & this_value)
                ' Repeated notifications with the same value do not start the worker again.
                If last_read_value <> this_value Then
                    last_read_value = this_value
                    StartWorker()
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Unable to set last_read_value. Message: " & ex.Message)
            ' Resetting to -1 after a failed cast stops DoWork from writing until a readable value
            ' arrives.
            last_read_value = -1
        End Try
        ' The base handling runs for every parameter, whether or not it is the read record.
        Return MyBase.ProcessValueChanged(processValue)
    End Function

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        MyBase.DoWork(sender, e)

        ' Example: a read value of 5 after a write of 5 is skipped, and a read value of 6 is
        ' written and becomes last_write_value, so each distinct value is written once per change.
        If last_read_value <> -1 AndAlso dictProcess_parameters.ContainsKey(write_record_link) AndAlso last_read_value <> last_write_value Then
            OnLoggValue("Writing " & last_read_value)
            WriteOpcValue(dictProcess_parameters.Item(write_record_link), last_read_value)
            last_write_value = last_read_value
        End If
    End Sub

End Class
