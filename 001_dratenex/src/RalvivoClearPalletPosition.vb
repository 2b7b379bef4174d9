' Feeds pallet positions to a controller, one at a time, from files dropped in a work folder.
' DoWork runs only while the status flag record reads 0. It takes the oldest file, writes its text
' to the position record and sets the status flag to 1. It deletes the file only after the flag
' write succeeds. Any failed step leaves the file in place for a later pass. The folder and the
' position record number come from ReloadSettings.
Imports DevExpress.Charts.Native
Imports DevExpress.Utils.CommonDialogs
Imports System.Data
Imports System.Data.OleDb
Imports System.Net
Imports System.Reflection
Imports System.Data.SqlClient
Public Class RalvivoClearPalletPosition
    Inherits CommunicationModule

    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String

    Private status_flag_record_no As Integer

    ''' <summary>
    ''' Each file in this folder is one clear request, and its whole text is the position value.
    ''' </summary>
    Private work_folder As String
    Private work_folder_module_settings As String = "work_folder"
    Private plc_position_record_no As Integer
    Private plc_position_record_no_module_settings As String = "plc_position_record_no"

    ''' <summary>
    ''' Handshake values on the status flag record: 0 means the controller is ready for a new
    ''' position, and this module writes 1 after sending one.
    ''' </summary>
    Private PLC_READY As Integer = 0
    Private FENSAVO_DONE As Integer = 1

    Sub New(machine_id As String, record_no As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)

        status_flag_record_no = record_no

        Me.dictProcess_parameters = dictProcess_parameters
        Me.machine_id = machine_id

        moduleName = "RalvivoClearPalletPosition_" & machine_id & "_" & status_flag_record_no
        loggFile = moduleName

        VerifyOpcWrite = False

        System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf CertificateValidationCallBack

    End Sub

    ''' <summary>
    ''' Returns True for any non-null value without starting the worker itself.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try

            If processValue Is Nothing Then Return False

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Missing settings fall back to an empty folder or record -1, and either one makes DoWork exit
    ''' early.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings Is Nothing Then Exit Sub

        OnLoggValue("-----Start loading module settings-----")

        Try
            work_folder = ModuleSettings(work_folder_module_settings.ToLower)
            OnLoggValue("work_folder: " & work_folder)
        Catch ex As Exception
            OnLoggValue("work_folder settings, missing: " & work_folder_module_settings.ToLower)
            work_folder = ""
        End Try

        Try
            plc_position_record_no = ModuleSettings(plc_position_record_no_module_settings.ToLower)
            OnLoggValue("plc_position_record_no: " & plc_position_record_no)
        Catch ex As Exception
            OnLoggValue("plc_position_record_no settings, missing: " & plc_position_record_no_module_settings.ToLower)
            plc_position_record_no = -1
        End Try

        OnLoggValue("-----Stop loading module settings-----")

    End Sub

    ''' <summary>
    ''' The steps run in order: position, then flag, then delete. If any write fails, the file stays
    ''' and, as the oldest, is picked again once the flag reads 0.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If String.IsNullOrEmpty(work_folder) Then Exit Sub
            If dictProcess_parameters Is Nothing Then Exit Sub
            If dictProcess_parameters.ContainsKey(status_flag_record_no) = False Then Exit Sub
            If dictProcess_parameters.ContainsKey(plc_position_record_no) = False Then Exit Sub

            If PLCIsReady() = True Then
                Dim clearRequest As PositionClearRequest = GetNextLocationToClear()

                If clearRequest Is Nothing = False Then
                    OnLoggValue("ClearRequest found: " & clearRequest.ToString())
                    If SendClearRequestToPLC(clearRequest) = True Then
                        OnLoggValue("ClearReuqest sent to PLC")
                        If WriteFlag(FENSAVO_DONE) Then
                            OnLoggValue("StatusFlag set to " & FENSAVO_DONE)

                            My.Computer.FileSystem.DeleteFile(clearRequest.File)
                            OnLoggValue("Request " & clearRequest.File & " is deleted.")
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)

        End Try
    End Sub

    Private Function GetNextLocationToClear() As PositionClearRequest
        Try
            ' Creating the folder first means an empty or newly made folder yields Nothing instead
            ' of an exception.
            My.Computer.FileSystem.CreateDirectory(work_folder)
            Dim dirinfo As New IO.DirectoryInfo(work_folder)

            ' Get file with oldest created date
            Dim fil = dirinfo.GetFiles().OrderBy(Function(t) t.CreationTime).FirstOrDefault

            If fil IsNot Nothing Then
                ' The file's entire text, including any trailing newline, becomes the position
                ' unchanged.
                Return New PositionClearRequest() With {.Position = My.Computer.FileSystem.ReadAllText(fil.FullName), .File = fil.FullName}
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - GetNextLocationToClear, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    Private Function SendClearRequestToPLC(clearRequest As PositionClearRequest) As Boolean
        Try
            ' Throws if the position record is absent, which DoWork rules out before calling.
            Return WriteOpcValue(dictProcess_parameters(plc_position_record_no), clearRequest.Position)
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - SendClearRequestToPLC, message: " & ex.Message)
        End Try

        Return False
    End Function

    Private Function WriteFlag(flag As Integer) As Boolean
        Return WriteOpcValue(dictProcess_parameters(status_flag_record_no), flag)
    End Function

    Private Function PLCIsReady() As Boolean
        Return ReadOpcValue(dictProcess_parameters(status_flag_record_no)) = PLC_READY
    End Function

    Private Class PositionClearRequest
        Public Position As String
        Public File As String
        Public Overrides Function ToString() As String
            Return "Position: " & Position & ", File: " & File
        End Function
    End Class

    Function CertificateValidationCallBack(sender As Object, ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

End Class
