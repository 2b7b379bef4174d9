' Supplies the part number and completion flag for a recipe module that reads from an OPC server.
' ReloadSettings looks up which process parameter holds the part number, and GetPart reads that
' parameter's registers and decodes them into text. If the live read throws, GetPart falls back to
' the parameter's subscribed value. WriteFlags raises the recipe-sent flag, while WriteConstants
' writes nothing and only reports success.
Imports dratenex.SPC
Imports dratenex.Cloud
Imports dratenex.SF

Imports System.Net.NetworkInformation
Imports System.Data.SqlClient
Imports System.Web.Script.Serialization
Imports dratenex.MES
Imports dratenex.ProgramHistory

Public Class BELVOZARecipeOPCModule
    Inherits BELVOZARecipeModule

    ''' <summary>
    ''' Key into dictProcess_parameters for the part-number parameter; -1 makes GetPart return False
    ''' without reading.
    ''' </summary>
    Private part_no_link As Integer = -1
    Private part_no_link_module_setting As String = "part_no_link"

    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String, plc_event As Integer)
        MyBase.New(dictProcess_parameters, connection_string, plc_event)
        moduleName = "BELVOZARecipeOPCModule"
        loggFile = moduleName

        Try
            ' If the machine id can't be found, the log file keeps just the module name.
            loggFile += "_" & dictProcess_parameters(plc_event).Machine_id
        Catch ex As Exception

        End Try

        Me.Inclusive = True
    End Sub

    Protected Overrides Function GetPart(ByRef part_no As String, machine_id As String) As Boolean

        Try
            If part_no_link <> -1 Then
                If dictProcess_parameters.ContainsKey(part_no_link) Then
                    Dim part_no_task As String = ""
                    Try
                        Dim read_value() As Integer = ReadOpcValue(dictProcess_parameters(part_no_link))

                        ' Each register carries two ASCII bytes with the low byte first, so 0x4241
                        ' becomes "4241", giving "A" from "41" and then "B" from "42", for "AB".
                        ' Registers equal to zero are skipped, and so are "00" bytes within a
                        ' register.
                        For i As Integer = 0 To read_value.Length - 1
                            If Not read_value(i) = 0 Then
                                Dim read_value_i_hex As String = read_value(i).ToString("X4")
                                OnLoggValue("Parseing hex: " & read_value_i_hex)
                                Dim read_value_i_hex_part As String = read_value_i_hex.Substring(2, 2)
                                If Not read_value_i_hex_part = "00" Then
                                    part_no_task += Convert.ToChar(Convert.ToUInt32(read_value_i_hex_part, 16)).ToString()
                                End If

                                read_value_i_hex_part = read_value_i_hex.Substring(0, 2)
                                If Not read_value_i_hex_part = "00" Then
                                    part_no_task += Convert.ToChar(Convert.ToUInt32(read_value_i_hex_part, 16)).ToString()
                                End If

                                OnLoggValue("Parsed value: " & part_no_task)
                            End If
                        Next
                        part_no = part_no_task
                    Catch ex As Exception
                        ' Any failure in the read or decode discards the partial text and uses the
                        ' subscription value instead.
                        part_no = dictProcess_parameters(part_no_link).vtqItem.Value
                        OnLoggValue("Failed to read value from plc, message: " & ex.Message & ". Fallback to subscription value.")
                    End Try
                    ' Derived modules that rename moduleName don't write this log line.
                    If moduleName = "BELVOZARecipeOPCModule" Then
                        OnLoggValue("part_no: " & part_no)
                    End If

                    ' An empty result, from either the read or the fallback, falls through to
                    ' False.
                    If Not String.IsNullOrEmpty(part_no) Then

                        Return True
                    End If
                End If
            End If
        Catch ex As Exception
            part_no = ""
            OnLoggValue("Exception in BELVOZARecipeOPCModule - GetPart, message: " & ex.Message)
        End Try

        Return False
    End Function

    Protected Overrides Function WriteFlags() As Boolean
        Return WriteOPCFlag(VB_EVENT_RECIPE_SENT)
    End Function

    ''' <summary>
    ''' Writes nothing to the PLC and always reports success.
    ''' </summary>
    Protected Overrides Function WriteConstants() As Boolean
        OnLoggValue("Constants written")
        Return True
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If Me.ModuleSettings IsNot Nothing Then
            OnLoggValue("------------------Begin load settings------------------------")
            Try
                ' A missing or unconvertible setting leaves part_no_link at -1, which turns off
                ' part lookup.
                part_no_link = Me.ModuleSettings(part_no_link_module_setting)
            Catch ex As Exception
                part_no_link = -1
                OnLoggValue("Missing " & part_no_link_module_setting & " unable to initialize vb flag.")

            End Try
            OnLoggValue("------------------End load settings------------------------")
        End If
    End Sub

End Class
