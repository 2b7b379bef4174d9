' Serves pallet label data to a controller on request. When the status flag record changes, the
' worker checks that the flag equals 1, reads a pallet ID from another record and finds the
' matching tab-separated text file in the configured folder. It then writes each configured field
' back and sets the flag to 2 on success or 3 on failure. ReloadSettings must have filled the
' folder and the record numbers first: DoWork exits silently on an empty folder, and every unset
' record number is -1. All record access goes through the shared process-parameter dictionary
' handed to the constructor, and the nested pallet class parses the file and exposes only its
' first data row.
Imports OpcLabs.EasyOpc.UA
Imports System.Text
Imports System.Net
Imports System.Web
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
''' <summary>
''' Answers the controller's pallet-data request through one status flag record. The controller
''' sets it to PLC_READY, and this module reads the pallet ID, looks up "&lt;id&gt;.txt" in
''' work_folder, writes the label fields back and sets the flag to FENSAVO_DONE or
''' FENSAVO_ERROR.
''' </summary>
Public Class RalvivoLoadPalletData
    Inherits CommunicationModule

    ''' <summary>
    ''' Handshake values on the status record: the controller writes 1 to ask for data. The module
    ''' answers 2 when every configured field was written, or 3 when the file is missing or
    ''' unparsable or a write fails.
    ''' </summary>
    Private ReadOnly PLC_READY As Integer = 1
    Private ReadOnly FENSAVO_DONE As Integer = 2
    Private ReadOnly FENSAVO_ERROR As Integer = 3

    ''' <summary>
    ''' Shared map from record number to process parameter. Every read and write looks its record up
    ''' here, so a configured record number that is absent from this map makes that step fail.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    ''' <summary>
    ''' Record that both triggers the work and carries the handshake value. It comes from the
    ''' constructor, not from module settings.
    ''' </summary>
    Private status_flag_record_no As Integer
    ''' <summary>
    ''' Folder holding one "&lt;pallet id&gt;.txt" file per pallet. Empty or Nothing disables the
    ''' module, because DoWork exits at once.
    ''' </summary>
    Private work_folder As String
    Private ReadOnly work_folder_module_settings As String = "work_folder"
    Private plc_print_date_record_no As Integer
    Private ReadOnly plc_print_date_record_no_module_settings As String = "plc_print_date_record_no"
    ''' <summary>
    ''' Used twice: it is read to get the requested ID, then written with the Pall id value from the
    ''' file.
    ''' </summary>
    Private plc_pallet_id_record_no As Integer
    Private ReadOnly plc_pallet_id_record_no_module_settings As String = "plc_pallet_id_record_no"
    Private plc_part_number_record_no As Integer
    Private ReadOnly plc_part_number_record_no_module_settings As String = "plc_part_number_record_no"
    Private plc_work_order_record_no As Integer
    Private ReadOnly plc_work_order_record_no_module_settings As String = "plc_work_order_record_no"
    Private plc_destination_record_no As Integer
    Private ReadOnly plc_destination_record_no_module_settings As String = "plc_destination_record_no"
    Private plc_quantity_record_no As Integer
    Private ReadOnly plc_quantity_record_no_module_settings As String = "plc_quantity_record_no"
    Private plc_quantity_on_pallet_record_no As Integer
    Private ReadOnly plc_quantity_on_pallet_record_no_module_settings As String = "plc_quantity_on_pallet_record_no"
    Private plc_sscc_record_no As Integer
    Private ReadOnly plc_sscc_record_no_module_settings As String = "plc_sscc_record_no"
    Private plc_description1_record_no As Integer
    Private ReadOnly plc_description1_record_no_module_settings As String = "plc_description1_record_no"
    Private plc_description2_record_no As Integer
    Private ReadOnly plc_description2_record_no_module_settings As String = "plc_description2_record_no"
    Private plc_ean_record_no As Integer
    Private ReadOnly plc_ean_record_no_module_settings As String = "plc_ean_record_no"
    Private plc_pallet_height_record_no As Integer
    Private ReadOnly plc_pallet_height_record_no_module_settings As String = "plc_pallet_height_record_no"
    Private plc_plastic_program_record_no As Integer
    Private ReadOnly plc_plastic_program_record_no_module_settings As String = "plc_plastic_program_record_no"

    ''' <summary>
    ''' Builds the module and log names from machine ID and status record. For example, machine "M1"
    ''' with record 42 gives "RalvivoLoadPalletData_M1_42".
    ''' </summary>
    Public Sub New(ByVal machine_id As String, ByVal record_no As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        status_flag_record_no = record_no
        Me.dictProcess_parameters = dictProcess_parameters
        Me.machine_id = machine_id
        moduleName = "RalvivoLoadPalletData_" & machine_id & "_" & status_flag_record_no
        loggFile = moduleName
        ' ServicePointManager is process-wide, so this callback applies to every HTTPS connection
        ' in the application domain, and each new instance assigns it again.
        ServicePointManager.ServerCertificateValidationCallback = AddressOf CertificateValidationCallBack
    End Sub

    ''' <summary>
    ''' Returns True for any non-null parameter, whether or not it is the status flag. Only a change
    ''' on the status record starts the worker. False means null input or an exception.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            ' Changes on the other records are accepted but ignored. The pallet ID record in
            ' particular does not start a lookup by itself; only the flag does.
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

        ' Without settings, earlier values stay: the -1 and empty defaults of a previous load, or
        ' 0 and Nothing if nothing was ever loaded.
        If ModuleSettings Is Nothing Then Exit Sub

        OnLoggValue("-----Start loading module settings-----")

        ' Each setting has its own Try, so a missing entry only disables that one field. Keys are
        ' looked up in lower case, and the folder falls back to an empty string, which stops
        ' DoWork.
        Try
            work_folder = ModuleSettings.Item(work_folder_module_settings.ToLower)
            OnLoggValue("work_folder: " & work_folder)
        Catch ex As Exception
            OnLoggValue("work_folder settings, missing: " & work_folder_module_settings.ToLower)
            work_folder = ""
        End Try

        Try
            ' The setting converts implicitly to Integer. A missing or non-numeric value throws,
            ' so it ends as -1, which TryToWriteToPlc treats as a field to skip.
            plc_part_number_record_no = ModuleSettings.Item(plc_part_number_record_no_module_settings.ToLower)
            OnLoggValue("plc_part_number_record_no: " & plc_part_number_record_no)
        Catch ex As Exception
            OnLoggValue("plc_part_number_record_no settings, missing: " & plc_part_number_record_no_module_settings.ToLower)
            plc_part_number_record_no = -1
        End Try

        Try
            plc_work_order_record_no = ModuleSettings.Item(plc_work_order_record_no_module_settings.ToLower)
            OnLoggValue("plc_work_order_record_no: " & plc_work_order_record_no)
        Catch ex As Exception
            OnLoggValue("plc_work_order_record_no settings, missing: " & plc_work_order_record_no_module_settings.ToLower)
            plc_work_order_record_no = -1
        End Try

        Try
            plc_quantity_record_no = ModuleSettings.Item(plc_quantity_record_no_module_settings.ToLower)
            OnLoggValue("plc_quantity_record_no: " & plc_quantity_record_no)
        Catch ex As Exception
            OnLoggValue("plc_quantity_record_no settings, missing: " & plc_quantity_record_no_module_settings.ToLower)
            plc_quantity_record_no = -1
        End Try

        Try
            plc_quantity_on_pallet_record_no = ModuleSettings.Item(plc_quantity_on_pallet_record_no_module_settings.ToLower)
            OnLoggValue("plc_quantity_on_pallet_record_no: " & plc_quantity_on_pallet_record_no)
        Catch ex As Exception
            OnLoggValue("plc_quantity_on_pallet_record_no settings, missing: " & plc_quantity_on_pallet_record_no_module_settings.ToLower)
            plc_quantity_on_pallet_record_no = -1
        End Try

        Try
            plc_print_date_record_no = ModuleSettings.Item(plc_print_date_record_no_module_settings.ToLower)
            OnLoggValue("plc_print_date_record_no: " & plc_print_date_record_no)
        Catch ex As Exception
            OnLoggValue("plc_print_date_record_no settings, missing: " & plc_print_date_record_no_module_settings.ToLower)
            plc_print_date_record_no = -1
        End Try

        Try
            ' Without this record nothing works. As -1 it fails the key check in DoWork, unless -1
            ' happens to be a key in the dictionary.
            plc_pallet_id_record_no = ModuleSettings.Item(plc_pallet_id_record_no_module_settings.ToLower)
            OnLoggValue("plc_pallet_id_record_no: " & plc_pallet_id_record_no)
        Catch ex As Exception
            OnLoggValue("plc_pallet_id_record_no settings, missing: " & plc_pallet_id_record_no_module_settings.ToLower)
            plc_pallet_id_record_no = -1
        End Try

        Try
            plc_destination_record_no = ModuleSettings.Item(plc_destination_record_no_module_settings.ToLower)
            OnLoggValue("plc_destination_record_no: " & plc_destination_record_no)
        Catch ex As Exception
            OnLoggValue("plc_destination_record_no settings, missing: " & plc_destination_record_no_module_settings.ToLower)
            plc_destination_record_no = -1
        End Try

        Try
            plc_sscc_record_no = ModuleSettings.Item(plc_sscc_record_no_module_settings.ToLower)
            OnLoggValue("plc_sscc_record_no: " & plc_sscc_record_no)
        Catch ex As Exception
            OnLoggValue("plc_sscc_record_no settings, missing: " & plc_sscc_record_no_module_settings.ToLower)
            plc_sscc_record_no = -1
        End Try

        Try
            plc_description1_record_no = ModuleSettings.Item(plc_description1_record_no_module_settings.ToLower)
            OnLoggValue("plc_description1_record_no: " & plc_description1_record_no)
        Catch ex As Exception
            OnLoggValue("plc_description1_record_no settings, missing: " & plc_description1_record_no_module_settings.ToLower)
            plc_description1_record_no = -1
        End Try

        Try
            plc_description2_record_no = ModuleSettings.Item(plc_description2_record_no_module_settings.ToLower)
            OnLoggValue("plc_description2_record_no: " & plc_description2_record_no)
        Catch ex As Exception
            OnLoggValue("plc_description2_record_no settings, missing: " & plc_description2_record_no_module_settings.ToLower)
            plc_description2_record_no = -1
        End Try

        Try
            plc_ean_record_no = ModuleSettings.Item(plc_ean_record_no_module_settings.ToLower)
            OnLoggValue("plc_ean_record_no: " & plc_ean_record_no)
        Catch ex As Exception
            OnLoggValue("plc_ean_record_no settings, missing: " & plc_ean_record_no_module_settings.ToLower)
            plc_ean_record_no = -1
        End Try

        Try
            plc_pallet_height_record_no = ModuleSettings.Item(plc_pallet_height_record_no_module_settings.ToLower)
            OnLoggValue("plc_pallet_height_record_no: " & plc_pallet_height_record_no)
        Catch ex As Exception
            OnLoggValue("plc_pallet_height_record_no settings, missing: " & plc_pallet_height_record_no_module_settings.ToLower)
            plc_pallet_height_record_no = -1
        End Try

        Try
            plc_plastic_program_record_no = ModuleSettings.Item(plc_plastic_program_record_no_module_settings.ToLower)
            OnLoggValue("plc_plastic_program_record_no: " & plc_plastic_program_record_no)
        Catch ex As Exception
            OnLoggValue("plc_plastic_program_record_no settings, missing: " & plc_plastic_program_record_no_module_settings.ToLower)
            plc_plastic_program_record_no = -1
        End Try

        OnLoggValue("-----Stop loading module settings-----")
    End Sub

    ''' <summary>
    ''' The guard exits leave the status flag as it was. This covers a missing folder, dictionary or
    ''' record, a flag other than 1 and an empty pallet ID. Only a missing file or a failed write
    ''' answers 3.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If String.IsNullOrEmpty(work_folder) Then Exit Sub
            If dictProcess_parameters Is Nothing Then Exit Sub
            If Not dictProcess_parameters.ContainsKey(status_flag_record_no) Then Exit Sub
            If Not dictProcess_parameters.ContainsKey(plc_pallet_id_record_no) Then Exit Sub
            ' Reading the flag back filters out change events where it is not 1. If the module's
            ' own writes of 2 or 3 come back as changes, this check stops them from being
            ' processed again.
            If Not PLCIsReady() Then Exit Sub

            Dim pallId = GetPalletIdFromPlc()
            OnLoggValue("Searching with file with pallet id " & pallId)
            ' The search is logged before this check, so an empty ID still leaves a log line.
            If String.IsNullOrEmpty(pallId) Then Exit Sub

            ' Nothing here covers both a missing file and a file whose parsing threw; both answer
            ' 3.
            Dim pyramidPallet As PyramidPallet = GetPalletData(pallId)
            If pyramidPallet Is Nothing Then
                OnLoggValue("Unable to find pallet with id " & pallId)
                WriteFlag(FENSAVO_ERROR)
            Else
                ' ToString reads Quantity and PlasticProgram, so non-numeric text in those columns
                ' throws here. The outer catch only logs, and the flag keeps its value of 1.
                OnLoggValue("Found pallet: " & pyramidPallet.ToString)

                ' The data goes out before the done flag, so the controller only sees
                ' FENSAVO_DONE after every configured field was written.
                If WritePalletDataToPlc(pyramidPallet) Then
                    OnLoggValue("Pallet sent to PLC.")
                    ' The result only controls logging; nothing retries a failed flag write.
                    If WriteFlag(FENSAVO_DONE) Then
                        OnLoggValue("Flag written to " & FENSAVO_DONE)
                    End If
                Else
                    OnLoggValue("Unable to send pallet to PLC")
                    WriteFlag(FENSAVO_ERROR)
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Writes fields in a fixed order and stops at the first failure, so earlier fields may already
    ''' hold new values when 3 is answered. Properties are evaluated as arguments, so a conversion
    ''' exception from Quantity, QuantityOnPallet or PlasticProgram lands in this catch and also
    ''' returns False.
    ''' </summary>
    Private Function WritePalletDataToPlc(pallet As PyramidPallet) As Boolean
        Try
            If Not TryToWriteToPlc(plc_print_date_record_no, pallet.PrintDate) Then
                OnLoggValue("Unable to write date to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_pallet_id_record_no, pallet.PallId) Then
                OnLoggValue("Unable to write pallid to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_part_number_record_no, pallet.PartNumber) Then
                OnLoggValue("Unable to write part number to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_work_order_record_no, pallet.WorkOrderNumber) Then
                OnLoggValue("Unable to write order number to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_destination_record_no, pallet.Destination) Then
                OnLoggValue("Unable to write destination to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_quantity_record_no, pallet.Quantity) Then
                OnLoggValue("Unable to write quantity to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_quantity_on_pallet_record_no, pallet.QuantityOnPallet) Then
                OnLoggValue("Unable to write quantity on pallet to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_sscc_record_no, pallet.SSCC) Then
                OnLoggValue("Unable to write sscc to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_description1_record_no, pallet.Description1) Then
                OnLoggValue("Unable to write description 1 to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_description2_record_no, pallet.Description2) Then
                OnLoggValue("Unable to write description 2 to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_ean_record_no, pallet.EAN) Then
                OnLoggValue("Unable to write EAN to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_pallet_height_record_no, pallet.PalletHeight) Then
                OnLoggValue("Unable to write height to PLC. Return error.")
                Return False
            End If

            If Not TryToWriteToPlc(plc_plastic_program_record_no, pallet.PlasticProgram) Then
                OnLoggValue("Unable to write plastic program to PLC. Return error.")
                Return False
            End If

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - WritePalletDataToPlc, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' A record number of -1 marks an unconfigured field and counts as success, so optional fields
    ''' can be left out of the settings. A configured number that is not in the dictionary returns
    ''' False and fails the whole pallet. Otherwise the result is whatever WriteOpcValue returns.
    ''' </summary>
    Private Function TryToWriteToPlc(record_no As Integer, value As Object) As Boolean
        Try
            If record_no = -1 Then Return True

            If dictProcess_parameters.ContainsKey(record_no) Then
                Return WriteOpcValue(dictProcess_parameters(record_no), value)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - TryToWriteToPlc when writing to " & record_no & ", message: " & ex.Message)
        End Try

        Return False
    End Function

    Private Function GetPalletIdFromPlc() As String
        ' Indexes the dictionary directly; DoWork checks that this key exists before calling.
        Return ReadOpcValue(dictProcess_parameters(plc_pallet_id_record_no))
    End Function

    Private Function GetPalletData(palletId As String) As PyramidPallet
        Try
            ' Creates the folder if it is missing, so the listing below does not fail on a fresh
            ' install. An existing folder is left as it is.
            My.Computer.FileSystem.CreateDirectory(work_folder)
            ' Compares the whole name, so ID 12345 finds 12345.txt but not 12345_old.txt. The
            ' listing also includes subdirectories, and the first match wins.
            Dim lastfirstSavedFileInfo = (New DirectoryInfo(work_folder)).GetFileSystemInfos.Where(Function(t) t.Name = palletId & ".txt").FirstOrDefault
            If lastfirstSavedFileInfo IsNot Nothing Then
                OnLoggValue("File found: " & lastfirstSavedFileInfo.FullName)
                ' The file is read with code page 1252 and parsed in the constructor. A parse
                ' exception is caught below and returns Nothing, the same as a missing file.
                Dim parsedFile = New PyramidPallet(My.Computer.FileSystem.ReadAllText(lastfirstSavedFileInfo.FullName, System.Text.Encoding.GetEncoding(1252)))
                OnLoggValue("Parsed to: " & parsedFile.GetParsedContent())
                Return parsedFile
            Else
                OnLoggValue("No file found")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - GetPalletData, message: " & ex.Message)
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Writes the handshake value into the same record that the controller sets to 1.
    ''' </summary>
    Private Function WriteFlag(flag As Integer) As Boolean
        Return WriteOpcValue(dictProcess_parameters(status_flag_record_no), flag)
    End Function

    Private Function PLCIsReady() As Boolean
        ' The value read is compared with the Integer constant through implicit conversion.
        Return (ReadOpcValue(dictProcess_parameters(status_flag_record_no)) = PLC_READY)
    End Function

    ''' <summary>
    ''' Accepts a server certificate only when the platform reported no policy errors for it.
    ''' </summary>
    Public Function CertificateValidationCallBack( _
ByVal sender As Object, _
ByVal certificate As X509Certificate, _
ByVal chain As X509Chain, _
ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean

        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None

    End Function

    ''' <summary>
    ''' Holds one parsed tab-separated file: the first line gives column names and each later
    ''' non-blank line gives a row. Every property reads its column from the first row only and
    ''' yields Nothing when there is no row or no such column.
    ''' </summary>
    Private Class PyramidPallet

        Public ReadOnly Property PrintDate As String
            Get
                Return GetParsedValues("Datum")
            End Get
        End Property

        Public ReadOnly Property PallId As String
            Get
                Return GetParsedValues("Pall id")
            End Get
        End Property

        Public ReadOnly Property WorkOrderNumber As String
            Get
                Return GetParsedValues("Batchnr")
            End Get
        End Property

        Public ReadOnly Property PartNumber As String
            Get
                Return GetParsedValues("Artikelkod")
            End Get
        End Property

        Public ReadOnly Property Destination As String
            Get
                Return GetParsedValues("Destination")
            End Get
        End Property

        Public ReadOnly Property SSCC As String
            Get
                Return GetParsedValues("SSCC")
            End Get
        End Property

        Public ReadOnly Property Description1 As String
            Get
                ' Takes up to the first 70 characters. For example, 100 characters give indexes
                ' 0–69, while Description2 gives indexes 40–99. Blank or missing text gives an
                ' empty string.
                Dim str As String = GetParsedValues("Benämning 1+2")
                If Not String.IsNullOrWhiteSpace(str) Then
                    Return str.Substring(0, Math.Min(str.Length, 70))
                End If

                Return ""
            End Get
        End Property

        Public ReadOnly Property Description2 As String
            Get
                Dim str As String = GetParsedValues("Benämning 1+2")
                ' Text of 40 characters or fewer gives an empty string. A 45-character text gives
                ' its last 5 characters.
                If Not String.IsNullOrWhiteSpace(str) AndAlso str.Length > 40 Then
                    Return str.Substring(40)
                End If

                Return ""
            End Get
        End Property

        Public ReadOnly Property EAN As String
            Get
                Return GetParsedValues("EAN Kart/påse")
            End Get
        End Property
        ''' <summary>
        ''' The String converts implicitly to Integer. A missing column (Nothing) gives 0, while
        ''' non-numeric text throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Quantity As Integer
            Get
                Return GetParsedValues("Antal detaljer")
            End Get
        End Property
        ''' <summary>
        ''' Same conversion as Quantity. A missing "Antal DFP" column gives 0, which is then written
        ''' to the controller as a real value.
        ''' </summary>
        Public ReadOnly Property QuantityOnPallet As Integer
            Get
                Return GetParsedValues("Antal DFP")
            End Get
        End Property

        Public ReadOnly Property PalletHeight As String
            Get
                Return GetParsedValues("Pallhöjd")
            End Get
        End Property

        ''' <summary>
        ''' Same conversion as Quantity: a missing column is written as 0 and non-numeric text
        ''' throws.
        ''' </summary>
        Public ReadOnly Property PlasticProgram As Integer
            Get
                Return GetParsedValues("Plastprogram")
            End Get
        End Property

        ''' <summary>
        ''' Lists every parsed row, numbered from 1, with its column-value pairs. It is used only
        ''' for logging and also shows the rows that the properties ignore.
        ''' </summary>
        Public Function GetParsedContent() As String
            Dim sb As StringBuilder = New StringBuilder()
            For i As Integer = 0 To parsedContent.Count - 1
                sb.AppendLine("Content " & (i + 1))
                For Each keyValue As KeyValuePair(Of String, String) In parsedContent.Item(i)
                    sb.AppendLine(keyValue.Key & ": " & keyValue.Value)
                Next
            Next

            Return sb.ToString
        End Function

        Public Overrides Function ToString() As String
            Dim sb As StringBuilder = New StringBuilder
            sb.AppendLine("PrintDate: " & PrintDate)
            sb.AppendLine("PallId: " & PallId)
            sb.AppendLine("WorkOrderNumber: " & WorkOrderNumber)
            sb.AppendLine("PartNumber: " & PartNumber)
            sb.AppendLine("Destination: " & Destination)
            sb.AppendLine("SSCC: " & SSCC)
            sb.AppendLine("Description1: " & Description1)
            sb.AppendLine("Description2: " & Description2)
            sb.AppendLine("EAN: " & EAN)
            sb.AppendLine("Quantity: " & Quantity)
            sb.AppendLine("PalletHeight: " & PalletHeight)
            sb.AppendLine("PlasticProgram: " & PlasticProgram)

            Return sb.ToString
        End Function

        ''' <summary>
        ''' One dictionary per non-blank data row, in file order; the properties only ever read
        ''' index 0.
        ''' </summary>
        Private parsedContent As List(Of Dictionary(Of String, String))


        Public Sub New(ByVal fileContent As String)
            parsedContent = New List(Of Dictionary(Of String, String))

            'parse content 
            Dim lines As String() = fileContent.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            ' Lines are split on Environment.NewLine, so a file with other line endings stays one
            ' line and yields no rows. The header line supplies the column names by tab position.
            Dim columns As String() = lines(0).Split(New Char() {ControlChars.Tab}, StringSplitOptions.None)

            ' Starts at 1 to skip the header, and blank lines produce no row. An empty file
            ' therefore gives an empty list, and every property returns Nothing.
            For lineNr As Integer = 1 To lines.Length - 1
                If Not String.IsNullOrWhiteSpace(lines(lineNr)) Then
                    Dim lineDictionary As New Dictionary(Of String, String)
                    Dim value As String() = lines(lineNr).Split(New Char() {ControlChars.Tab}, StringSplitOptions.None)

                    For i As Integer = 0 To value.Length - 1
                        ' Values are keyed by the header at the same tab position, and a repeated
                        ' column name keeps its first value. A row with fewer fields simply lacks
                        ' the later columns. A row with more fields than the header throws
                        ' IndexOutOfRangeException, which GetPalletData catches and turns into
                        ' Nothing.
                        If Not lineDictionary.ContainsKey(columns(i)) Then
                            lineDictionary.Add(columns(i), value(i))
                        End If
                    Next

                    parsedContent.Add(lineDictionary)
                End If
            Next
        End Sub


        ''' <summary>
        ''' Returns Nothing rather than an empty string when there is no data row or the key is
        ''' absent. Keys must match the header text exactly, since the dictionary uses the default
        ''' comparer.
        ''' </summary>
        Private Function GetParsedValues(key As String) As String
            If parsedContent.Count >= 1 AndAlso parsedContent.Item(0).ContainsKey(key) Then
                Return parsedContent.Item(0).Item(key)
            End If

            Return Nothing
        End Function
    End Class
End Class
