' Turns a PLC handshake into a pallet-report file. When the watched flag record changes, the
' background worker checks that the flag reads the ready value. It then reads work order, part
' number, warehouse, position and quantity from configured process parameters and writes them as
' one semicolon-separated line to a timestamped .csv in the work folder. Success sets the flag to
' the done value, and a failed read or write sets it to the error value, so the PLC sees the
' outcome on the same record. ReloadSettings must set the folder before DoWork does anything.
Imports dorvario.PrintModule

Public Class RalvivoFrontPalletReporting
    Inherits CommunicationModule

    ''' <summary>
    ''' Map from record number to process parameter, passed in by the constructor; the flag and
    ''' every data field are looked up here by record number.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)

    Dim machine_id As String
    ''' <summary>
    ''' Record number of the handshake flag: a change on it starts the worker, and the done or error
    ''' result is written back to it.
    ''' </summary>
    Dim status_flag_record_no As Integer

    Private work_folder As String
    ''' <summary>
    ''' Each ..._module_settings string is the key read in ReloadSettings, always after ToLower.
    ''' </summary>
    Private work_folder_module_settings As String = "work_folder"

    ''' <summary>
    ''' Data record numbers become -1 when their setting can't be read, so GetOpcValueIfExists
    ''' returns its default unless the map holds a -1 key.
    ''' </summary>
    Private plc_position_record_no As Integer
    Private plc_position_record_no_module_settings As String = "plc_position_record_no"

    Private plc_part_number_record_no As Integer
    Private plc_part_number_record_no_module_settings As String = "plc_part_number_record_no"

    Private plc_work_order_record_no As Integer
    Private plc_work_order_record_no_module_settings As String = "plc_work_order_record_no"

    Private plc_warehouse_record_no As Integer
    Private plc_warehouse_record_no_module_settings As String = "plc_warehouse_record_no"

    Private plc_quantity_record_no As Integer
    Private plc_quantity_record_no_module_settings As String = "plc_quantity_record_no"

    ''' <summary>
    ''' Handshake values on the flag record: the worker continues only on PLC_READY and answers with
    ''' FENSAVO_DONE or FENSAVO_ERROR.
    ''' </summary>
    Private PLC_READY As Integer = 1
    Private FENSAVO_DONE As Integer = 2
    Private FENSAVO_ERROR As Integer = 3


    Sub New(ByVal machine_id As String, ByVal record_no As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        status_flag_record_no = record_no
        Me.dictProcess_parameters = dictProcess_parameters
        Me.machine_id = machine_id
        ' For example, machine "M1" with record 12 gives RalvivoFrontPalletReporting_M1_12, used
        ' both as the module name and as the log file name.
        moduleName = "RalvivoFrontPalletReporting_" & machine_id & "_" & status_flag_record_no
        loggFile = moduleName

        ' ServerCertificateValidationCallback is process-wide, so every HTTPS connection in the
        ' process now goes through CertificateValidationCallBack.
        Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf CertificateValidationCallBack
    End Sub

    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            ' Only a change on the flag record starts the worker, and changes to the data records
            ' are ignored. Any non-null value returns True.
            If processValue.Record_no = status_flag_record_no Then
                StartWorker()
            End If

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try

        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings IsNot Nothing Then
            OnLoggValue("-----Start loading module settings-----")
            Try
                ' If reading this setting throws, work_folder becomes empty, which makes DoWork
                ' return at once.
                work_folder = ModuleSettings.Item(work_folder_module_settings.ToLower)
                OnLoggValue("work_folder: " & work_folder)
            Catch ex As Exception
                OnLoggValue("work_folder settings, missing: " & work_folder_module_settings.ToLower)
                work_folder = ""
            End Try
            Try
                ' CInt throws on a non-numeric value as well as a missing key. Both cases land in
                ' the catch and set -1.
                plc_position_record_no = CInt(ModuleSettings.Item(plc_position_record_no_module_settings.ToLower))
                OnLoggValue("plc_position_record_no: " & plc_position_record_no)
            Catch ex As Exception
                OnLoggValue("plc_position_record_no settings, missing: " & plc_position_record_no_module_settings.ToLower)
                plc_position_record_no = -1
            End Try
            Try
                plc_part_number_record_no = CInt(ModuleSettings.Item(plc_part_number_record_no_module_settings.ToLower))
                OnLoggValue("plc_part_number_record_no: " & plc_part_number_record_no)
            Catch ex As Exception
                OnLoggValue("plc_part_number_record_no settings, missing: " & plc_part_number_record_no_module_settings.ToLower)
                plc_part_number_record_no = -1
            End Try
            Try
                plc_work_order_record_no = CInt(ModuleSettings.Item(plc_work_order_record_no_module_settings.ToLower))
                OnLoggValue("plc_work_order_record_no: " & plc_work_order_record_no)
            Catch ex As Exception
                OnLoggValue("plc_work_order_record_no settings, missing: " & plc_work_order_record_no_module_settings.ToLower)
                plc_work_order_record_no = -1
            End Try
            Try
                plc_warehouse_record_no = CInt(ModuleSettings.Item(plc_warehouse_record_no_module_settings.ToLower))
                OnLoggValue("plc_warehouse_record_no: " & plc_warehouse_record_no)
            Catch ex As Exception
                OnLoggValue("plc_warehouse_record_no settings, missing: " & plc_warehouse_record_no_module_settings.ToLower)
                plc_warehouse_record_no = -1
            End Try
            Try
                plc_quantity_record_no = CInt(ModuleSettings.Item(plc_quantity_record_no_module_settings.ToLower))
                OnLoggValue("plc_quantity_record_no: " & plc_quantity_record_no)
            Catch ex As Exception
                OnLoggValue("plc_quantity_record_no settings, missing: " & plc_quantity_record_no_module_settings.ToLower)
                plc_quantity_record_no = -1
            End Try
            OnLoggValue("-----Stop loading module settings-----")
        End If
    End Sub

    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Try
            ' The guards run in order: folder set, map present, flag record known, flag ready. Any
            ' failure returns without writing the flag.
            If String.IsNullOrEmpty(work_folder) Then
                Return
            End If
            If dictProcess_parameters Is Nothing Then
                Return
            End If
            If Not dictProcess_parameters.ContainsKey(status_flag_record_no) Then
                Return
            End If

            ' Any flag value other than PLC_READY makes the worker return, including the done and
            ' error codes written back below. One ready signal therefore yields one report.
            If Not PLCIsReady() Then
                Return
            End If

            'get values from PLC
            Dim palletReporting As FrontPalletReporting = GetFrontPalletReporting()
            ' GetFrontPalletReporting returns Nothing when a read or conversion throws. That case
            ' is reported to the PLC as an error, the same as a failed file write.
            If palletReporting IsNot Nothing Then
                OnLoggValue("PalletReporting received: " + palletReporting.ToString())
                If SendRequestToPyramid(palletReporting) Then
                    OnLoggValue("Request sent to pyramid.")
                    If Me.WriteFlag(FENSAVO_DONE) Then
                        OnLoggValue("Flag written to " & FENSAVO_DONE)
                    End If
                Else
                    OnLoggValue("Unable to send request to pyramid.")
                    WriteFlag(FENSAVO_ERROR)
                End If
            Else
                OnLoggValue("Unable to send request to pyramid.")
                WriteFlag(FENSAVO_ERROR)
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Function SendRequestToPyramid(palletReporting As FrontPalletReporting) As Boolean
        Try
            ' CreateDirectory does nothing if the folder already exists. WriteAllText with append
            ' False creates the file or overwrites one of the same name.
            My.Computer.FileSystem.CreateDirectory(Me.work_folder)
            My.Computer.FileSystem.WriteAllText(Me.work_folder & System.IO.Path.DirectorySeparatorChar & GetFileName(), palletReporting.ToString(), False)
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - SendRequestToPyramid, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Function GetFileName() As String
        ' yyyyMMddHHmmssfff gives local time to the millisecond, and the flag record number is
        ' appended after "_". Instances on different flag records therefore never produce the same
        ' name.
        Return Now.ToString("yyyyMMddHHmmssfff") & "_" & Me.status_flag_record_no & ".csv"
    End Function

    Private Function GetOpcValueIfExists(record_no As Integer, defaultValue As Object) As Object
        ' A record number absent from the map yields the default without any read. An unconfigured
        ' field becomes empty text, warehouse 1 or quantity 0.
        If dictProcess_parameters.ContainsKey(record_no) Then
            Return ReadOpcValue(dictProcess_parameters(record_no))
        Else
            Return defaultValue
        End If
    End Function

    Private Function GetFrontPalletReporting() As FrontPalletReporting
        Try
            ' The Object results are converted implicitly into the String and Integer fields. A
            ' value that can't convert throws, and the method returns Nothing.
            Return New FrontPalletReporting With {
                .PartNumber = GetOpcValueIfExists(plc_part_number_record_no, ""),
                .WorkOrderNumber = GetOpcValueIfExists(plc_work_order_record_no, ""),
                .Warehouse = GetOpcValueIfExists(plc_warehouse_record_no, 1),
                .Position = GetOpcValueIfExists(plc_position_record_no, ""),
                .Quantity = GetOpcValueIfExists(plc_quantity_record_no, 0)
                }
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - GetFrontPalletReporting, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    Private Function WriteFlag(flag As Integer) As Boolean
        ' Returns WriteOpcValue's result; DoWork logs it only for the done value.
        Return WriteOpcValue(dictProcess_parameters(status_flag_record_no), flag)
    End Function

    Private Function PLCIsReady() As Boolean
        ' Like WriteFlag, this indexes the map directly and relies on DoWork's ContainsKey check
        ' having run first.
        Return ReadOpcValue(dictProcess_parameters(status_flag_record_no)) = PLC_READY
    End Function

    Public Function CertificateValidationCallBack(ByVal sender As Object, ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As Net.Security.SslPolicyErrors) As Boolean
        ' Accepts a server certificate only when validation reported no SslPolicyErrors at all.
        Return sslPolicyErrors = Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Holds one pallet report as read from the PLC.
    ''' </summary>
    Private Class FrontPalletReporting
        Public WorkOrderNumber As String
        Public PartNumber As String
        Public Warehouse As String
        Public Position As String
        Public Quantity As Integer

        Public Overrides Function ToString() As String
            ' Fields go in the order work order, part number, warehouse, position, quantity, with
            ' no header or quoting, for example WO1;P2;1;A3;5.
            Return WorkOrderNumber & ";" & PartNumber & ";" & Warehouse & ";" & Position & ";" & Quantity
        End Function

    End Class

End Class
