' Answers a scrap-box request from the plant control side by writing True to a response item
' whenever the request item currently reads true. The request record number is fixed at
' construction, and the response record number comes from the module settings on each reload. Both
' are keys into the shared process parameter dictionary. DoWork asks IsFlagSet to validate both
' entries and read the request value. Only then does it write the response and pause.
Imports System.Threading
Public Class FrontAutomationScrapBox
    Inherits CommunicationModule

    ''' <summary>
    ''' Shared with the caller, keyed by record number; both record numbers below index into it.
    ''' </summary>
    Dim dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Dim req_scrap_box As Integer
    ''' <summary>
    ''' Remains 0 until ReloadSettings finds the "resp_scrap_box" setting.
    ''' </summary>
    Dim resp_scrap_box As Integer

    Dim resp_scrap_box_module_setting As String = "resp_scrap_box"

    Dim machine_id As String

    Public Sub New(ByVal record_no As Integer, ByVal machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        MyClass.machine_id = machine_id
        MyClass.dictProcess_parameters = dictProcess_parameters
        MyClass.moduleName = "FrontAutomationScrapBox"
        MyClass.loggFile = moduleName & "_" & MyClass.machine_id
        MyClass.VerifyOpcWrite = False

        MyClass.req_scrap_box = record_no

    End Sub

    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings.")
        If MyClass.ModuleSettings Is Nothing = False Then

            Try
                If MyClass.ModuleSettings.ContainsKey(resp_scrap_box_module_setting) Then
                    ' The setting is converted implicitly to Integer, so "42" gives 42; a missing
                    ' key leaves the previous value in place.
                    resp_scrap_box = MyClass.ModuleSettings.Item(resp_scrap_box_module_setting)
                End If
            Catch ex As Exception
                ' With -1 the dictionary lookups in IsFlagSet fail, unless it happens to hold key
                ' -1, so no response is written.
                resp_scrap_box = -1
                OnLoggValue("Exception in reloadSettings: " & resp_scrap_box_module_setting & " does not exist or is not an integer.")
            End Try
            OnLoggValue("resp_scrap_box: " & resp_scrap_box)
        End If
    End Sub

    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            If IsFlagSet() Then
                OnLoggValue(dictProcess_parameters.Item(req_scrap_box).Opc_item & " is true.")
                ' A failed write is only logged; the request is answered again on a later pass if
                ' it still reads true.
                If WriteOpcValue(dictProcess_parameters.Item(resp_scrap_box), True) = False Then
                    OnLoggValue("Unable to write true to " & dictProcess_parameters.Item(resp_scrap_box).Opc_item)
                End If
                ' Holds the worker for two seconds after each handled request, so a request still
                ' reading true is not answered again before then.
                Thread.Sleep(2000)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Function IsFlagSet() As Boolean

        If dictProcess_parameters Is Nothing Then
            OnLoggValue("DictprocessParameters is nothing")
            Return False
        End If

        ' Both records are checked before any item is read, so DoWork can index them without a
        ' missing-key exception.
        If dictProcess_parameters.ContainsKey(resp_scrap_box) = False Then
            OnLoggValue("DictProcessParameters does not contain " & resp_scrap_box)
            Return False
        End If

        If dictProcess_parameters.ContainsKey(req_scrap_box) = False Then
            OnLoggValue("DictProcessParameters does not contain " & req_scrap_box)
            Return False
        End If

        If dictProcess_parameters.Item(req_scrap_box).vtqItem Is Nothing Then
            OnLoggValue(dictProcess_parameters.Item(req_scrap_box).Opc_item & " vtqItem is nothing.")
            Return False
        End If

        If dictProcess_parameters.Item(req_scrap_box).vtqItem.Value Is Nothing Then
            OnLoggValue(dictProcess_parameters.Item(req_scrap_box).Opc_item & " vtqItem.Value is nothing.")
            Return False
        End If

        ' The stored value is converted implicitly to Boolean; a value that cannot convert throws,
        ' and DoWork catches and logs it.
        Return dictProcess_parameters.Item(req_scrap_box).vtqItem.Value

    End Function

End Class
