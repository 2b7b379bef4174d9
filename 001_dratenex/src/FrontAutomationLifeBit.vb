''' <summary>
''' Module that toggles the life bit of the machine.
''' </summary>
Public Class FrontAutomationLifeBit
    Inherits CommunicationModule

    ''' <summary>
    ''' The same dictionary instance the caller passes in, so the value read here is the last one
    ''' the caller stored for the life bit.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private life_bit_record_link As Integer
    Private machine_id As String

    Public Sub New(ByVal record_no As Integer, ByVal machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "FrontAutomationLifeBit"
        loggFile = Me.moduleName & "_" & Me.machine_id
        VerifyOpcWrite = False
        Me.life_bit_record_link = record_no
    End Sub

    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings.")
        If Not ModuleSettings Is Nothing Then
            OnLoggValue("No Settings")
        End If
    End Sub

    ''' <summary>
    ''' Each pass reads the bit and writes its inverse, so with a working write the bit alternates
    ''' on every pass. Any missing piece is logged and the pass ends with the bit unchanged.
    ''' </summary>
    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Try


            If dictProcess_parameters Is Nothing Then
                OnLoggValue("DictprocessParameters is nothing")
                Exit Sub
            End If

            If Not dictProcess_parameters.ContainsKey(Me.life_bit_record_link) Then
                OnLoggValue("DictProcessParameters does not contain " & Me.life_bit_record_link)
                Exit Sub
            End If

            If dictProcess_parameters.Item(Me.life_bit_record_link).vtqItem Is Nothing Then
                OnLoggValue(dictProcess_parameters.Item(Me.life_bit_record_link).Opc_item & " vtqItem is nothing.")
                Exit Sub
            End If

            If dictProcess_parameters.Item(Me.life_bit_record_link).vtqItem.Value Is Nothing Then
                OnLoggValue(dictProcess_parameters.Item(Me.life_bit_record_link).Opc_item & " vtqItem.Value is nothing.")
                Exit Sub
            End If
            ' Converted implicitly to Boolean; a value that cannot convert throws and is logged by
            ' the catch.
            Dim current_value As Boolean = dictProcess_parameters.Item(Me.life_bit_record_link).vtqItem.Value
            ' A failed write is only logged; the next pass reads the same value and tries the same
            ' inversion again.
            If Not Me.WriteOpcValue(dictProcess_parameters.Item(Me.life_bit_record_link), Not current_value) = True Then
                OnLoggValue("Unable to write " & Not current_value)
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

End Class
