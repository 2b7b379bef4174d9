' Prepares and prints an operation card job whose semicolon-separated print text names the card
' and the printer. Prepare parses that text, reads the company's erp_system value and, for
' "MonitorG5", loads connection settings from a JSON file. print branches on the erpSystem value
' stored by Prepare, so Prepare must run first on the same instance. PrintMonitorG5 builds a
' communication manager from the loaded settings, resolves a printer id and an operation id, and
' asks it to print the card. Failures return False and usually leave a reason in strPrint_note.
Imports System.IO
Imports Newtonsoft.Json
Public Class Print_Job_sf466_operation_card
    Inherits Pallet_Flag_Print_Job
    ''' <summary>
    ''' The path is built from the process working directory when the instance is created, not when
    ''' Prepare runs.
    ''' </summary>
    Private monitorG5SettingsFileName As String = Directory.GetCurrentDirectory & "\" & "scheduler\MonitorG5Settings.txt"
    ''' <summary>
    ''' Set by Prepare and read by print; if Prepare never set it, print falls into the unsupported
    ''' branch.
    ''' </summary>
    Private erpSystem As String
    ''' <summary>
    ''' Filled by PrepareMonitorG5 and handed to the manager in PrintMonitorG5.
    ''' </summary>
    Private g5Settings As clsMonitorG5CommunicationManager.clsMonitorG5Settings

    Public Sub New(ByVal row As DataRow)
        MyBase.New(row)
    End Sub

    Public Overrides Function Prepare() As Boolean
        Try
            Try
                ' The result of ParsePrintText is ignored, so Prepare goes on even when the print
                ' text was short; fields it could not assign keep their earlier values.
                ParsePrintText()
            Catch ex As Exception
                logg("Exception in Print_Job_sf466_operation_card - Prepare, when parseing PrintText, message: " + ex.Message)
            End Try
            ' Only the first row of the first table is read for erp_system.
            Dim ds As DataSet = objws.fensavo_get_company_buffered(strCompany_id, strCompany_key, False)
            If IsValid(ds) Then
                erpSystem = ds.Tables(0).Rows(0)("erp_system")
            Else
                logg("Print_Job_sf466_operation_card - Prepare, Failed to download company_settings.")
                strPrint_note = "Failed to get erp system from company settings "
                Return False
            End If
            Select Case erpSystem
                Case "MonitorG5"
                    Return PrepareMonitorG5()
                Case Else
                    logg("Print_Job_sf466_operation_card - Prepare, erp system: " + erpSystem + " not supported.")
                    Return False
            End Select
        Catch ex As Exception
            logg("Exception in Print_Job_sf466_operation_card - Prepare, message: " + ex.Message)
        End Try
        ' Reached only after an exception was caught, since every other path returns inside the
        ' Try.
        Return False
    End Function

    Private Function PrepareMonitorG5() As Boolean
        ' A missing file sets a note but writes no log entry, unlike the other failures.
        If Not File.Exists(monitorG5SettingsFileName) Then
            strPrint_note = "No G5 settings file exist. "
            Return False
        End If
        Try
            Dim json As String = File.ReadAllText(monitorG5SettingsFileName)
            ' An empty file is logged but leaves strPrint_note unset.
            If String.IsNullOrEmpty(json) Then
                logg("Print_Job_sf466_operation_card - PrepareMonitorG5,json from file is empty, file name: " + monitorG5SettingsFileName)
                Return False
            End If
            ' Cleared first so that a deserialization yielding Nothing, such as the JSON text
            ' null, is caught by the check below rather than keeping settings from an earlier run.
            g5Settings = Nothing
            Dim settings As New JsonSerializerSettings
            ' Unknown JSON properties and null values are skipped, so absent fields keep their
            ' defaults; the non-empty check below catches the required ones.
            settings.NullValueHandling = NullValueHandling.Ignore
            settings.MissingMemberHandling = MissingMemberHandling.Ignore

            g5Settings = JsonConvert.DeserializeObject(Of clsMonitorG5CommunicationManager.clsMonitorG5Settings)(json, settings)
        Catch ex As Exception
            logg("Exception occured in Print_Job_sf466_operation_card - PrepareMonitorG5, message: " + ex.Message)
            strPrint_note = "Something went wrong when reading the G5 settings file. "
            Return False
        End Try
        If g5Settings Is Nothing Then
            logg("Print_Job_sf466_operation_card - PrepareMonitorG5, no g5settings loaded")
            strPrint_note = "no g5settings loaded."
            Return False
        End If
        ' Address, Username and Password must all be non-empty; any one missing fails the
        ' preparation.
        If String.IsNullOrEmpty(g5Settings.Address) OrElse String.IsNullOrEmpty(g5Settings.Username) OrElse String.IsNullOrEmpty(g5Settings.Password) Then
            ' The password is written only as "***" or "(empty)", never in clear text.
            logg("Print_Job_sf466_operation_card - PrepareMonitorG5, G5 settings not loaded properly. Address: " + g5Settings.Address + ", Username: " + g5Settings.Username + ", Password: " + If(String.IsNullOrEmpty(g5Settings.Password), "(empty)", "***"))
            strPrint_note = "G5 settings not loaded properly."
            Return False
        End If
        Return True
    End Function

    Public Overrides Function print() As Boolean
        Try
            Select Case erpSystem
                Case "MonitorG5"
                    Return PrintMonitorG5()
                Case Else
                    logg("Print_Job_sf466_operation_card - Print, erp system: " + erpSystem + " not supported.")
                    strPrint_note = "erp system: " + erpSystem + " not supported."
                    Return False
            End Select
        Catch ex As Exception
            logg("Exception in Print_Job_sf466_operation_card - print, message: " + ex.Message)
            strPrint_note = "Exception while printing. Message: " + ex.Message
        End Try
        Return False
    End Function

    ''' <summary>
    ''' A new manager is created on each call; -1 from either lookup means not found and stops the
    ''' job before anything is printed.
    ''' </summary>
    Public Function PrintMonitorG5() As Boolean
        Try
            Dim man As New clsMonitorG5CommunicationManager(strCompany_id, g5Settings)
            Dim printerId As Long = man.GetPrinterIdFromPrinterName(strPrinter_name)
            If printerId = -1 Then
                strPrint_note = "Print_Job_sf466_operation_card - PrintMonitorG5, could not find printer ID, can not continue. Printer name: " + strPrinter_name
                logg("Print_Job_sf466_operation_card - PrintMonitorG5, could not find printer ID, can not continue. Printer name: " + strPrinter_name)
                Return False
            End If
            Dim operationId As Long = man.GetOperationIdFromCardNo(strCard_no, 0)
            If operationId = -1 Then
                strPrint_note = "Print_Job_sf466_operation_card - PrintMonitorG5, could not find operation ID, can not continue. strCard_no: " + strCard_no
                logg("Print_Job_sf466_operation_card - PrintMonitorG5, could not find operation ID, can not continue. strCard_no: " + strCard_no)
                Return False
            End If
            ' Returns the manager's result directly; a False here leaves strPrint_note unchanged.
            Return man.PrintOperationCard(printerId, operationId, 0)
        Catch ex As Exception
            logg("Exception occured in Print_Job_sf466_operation_card - PrintMonitorG5, message: " + ex.Message)
            strPrint_note = "Something went wrong when printing operation card. "
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Fields are type;machine;card;printer. For "A;7;C100;P1" this gives strCard_no "C100" and
    ''' strPrinter_name "P1". With fewer than four fields the index throws after the earlier fields
    ''' are assigned, and False is returned; fields after the fourth are ignored.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            Dim strData() As String = strPrint_text.Split(";"c)
            strPrint_type = strData(0)
            strMachine_id = strData(1)
            strCard_no = strData(2)
            strPrinter_name = strData(3)
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf466_operation_card - parsePrintText, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Holds no resources, so there is nothing to release.
    ''' </summary>
    Public Overrides Function CleanUp() As Boolean
        Return True
    End Function

End Class
