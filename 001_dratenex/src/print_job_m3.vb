' Four print-job types share the Pallet_Flag_Print_Job base, and each overrides Prepare,
' ParsePrintText, print and CleanUp. Each method catches its own exceptions, logs them through
' logg and returns False, so a failure shows up as a return value. The first class reads part
' number, employee and flag type from the row and passes them to a communication manager built
' from the constructor's address. Print_Job_sf402 uses Prepare to collect a printer number, a
' last-operation flag and an external folder, and print then writes them as a text file and copies
' it. Print_Job_sf418 only logs. Print_Job_sf444 builds a framed command in Prepare that print
' sends over TCP, so print depends on Prepare having run first.
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Net.Sockets




''' <summary>
''' Alternativ m3 printfunktion dar vi fortfarande använder bartender print och använer masterCS för att skicka textfilen till bartenders programexekvering.
''' </summary>
''' <remarks></remarks>
Public Class Print_Job_M3
    Inherits Pallet_Flag_Print_Job


    ''' <summary>
    ''' Filled from the row in the constructor; print refuses the job unless both partNo and
    ''' username are non-empty.
    ''' </summary>
    Private partNo As String = ""
    Private username As String = ""
    ''' <summary>
    ''' One manager per job, created from the address passed to the constructor before any row value
    ''' is read.
    ''' </summary>
    Private m3PrintJobCommunicationManager As clsM3PrintJobcommunicationManager
    ''' <summary>
    ''' Only "pallet_flag" makes print send a pallet flag; "label", an empty value or any other text
    ''' sends a plain label.
    ''' </summary>
    Private palletFlagType As String = ""

    ''' <summary>
    ''' Reads part number, employee and pallet flag type from the row
    ''' </summary>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal row As DataRow, ByVal Address As String)
        ' The base constructor reads the row first, so the common fields used by print (work
        ' order, operation, copies) are set before the fields below.
        MyBase.New(row)
        m3PrintJobCommunicationManager = New clsM3PrintJobcommunicationManager(Address)
        Try
            ' DBNull becomes "". A missing column throws, and the Catch clears partNo and
            ' username, so print later logs the failure and returns False instead of sending.
            partNo = IIf(IsDBNull(row("part_no")), "", row("part_no"))
            username = IIf(IsDBNull(row("employee")), "", row("employee"))
            palletFlagType = IIf(IsDBNull(row("pallet_flag_type")), "", row("pallet_flag_type"))
            ' Uppercased so the manager receives "abc" as "ABC".
            username = username.ToUpper
        Catch ex As Exception
            partNo = ""
            username = ""

        End Try
    End Sub

    ''' <summary>
    ''' Remove used resources after a print job
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function CleanUp() As Boolean
        ' There is nothing to release here, so the Try only returns True.
        Try
            Return True
        Catch ex As Exception
            logg("Exception in M3_Prin_Job - CleanUp, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Does no parsing; this job takes its values from the row columns and not from the print text.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            Return True
        Catch ex As Exception
            logg("Exception in M3_Print_Job - ParsePrintText, message: " + ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function print() As Boolean
        Try
            ' If either value is empty, the Try falls through to the failure log and returns False
            ' without contacting the manager.
            If Not String.IsNullOrEmpty(username) AndAlso Not String.IsNullOrEmpty(partNo) Then

                logg("m3 print ok, running print. ")
                Dim isPalletFlag As Boolean = False
                Select Case palletFlagType
                    Case "pallet_flag"
                        isPalletFlag = True
                    Case "label"
                        isPalletFlag = False
                End Select
                ' Work order, operation number and copy count come from base-class fields filled
                ' by the row.
                Dim result As Boolean = m3PrintJobCommunicationManager.PrintLabel(username, partNo, strWork_order_no, strOp_number, _
                                                                                  intNumber_of_copies, isPalletFlag)

                ' Blocks the calling thread for 4 seconds after every send, whether the manager
                ' reported success or failure.
                System.Threading.Thread.Sleep(4000)

                Return result
            End If
        Catch ex As Exception
            logg("Exception in M3_Print_Job - print, message: " + ex.Message)
        End Try
        logg("m3 print false")
        Return False
    End Function


    ''' <summary>
    ''' prepeares other data but returns true
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Does not prepare other data between this and M3. This means that partno and username is only calculated here</remarks>
    Public Overrides Function Prepare() As Boolean
        Try
            ' The result is ignored, so Prepare returns True unless an exception escapes.
            ParsePrintText()
            Return True
        Catch ex As Exception
            logg("Exception in M3_Print_Job - Prepare, message: " + ex.Message)
        End Try
        Return False
    End Function
End Class


''' <summary>
''' Class to handle single pallet flag, create and delete text fil
''' </summary>
''' <remarks></remarks>
Public Class Print_Job_sf402
    Inherits Pallet_Flag_Print_Job

    ''' <summary>
    ''' Evaluated when the object is created, so the working directory at that moment decides where
    ''' files are written.
    ''' </summary>
    Private FileDirectory As String = IO.Directory.GetCurrentDirectory
    Private ExternalFileDirectory As String = ""
    Private strLastOp As String = "N"


    Public Sub New(ByVal row As DataRow)
        MyBase.New(row)

        Try
            ' Ensures exactly one separator before appending, e.g. "C:\app" becomes
            ' "C:\app\scheduler\SF402_pallet_flag\".
            If Not FileDirectory.EndsWith(IO.Path.DirectorySeparatorChar) Then
                FileDirectory += IO.Path.DirectorySeparatorChar
            End If
            FileDirectory += "scheduler" + IO.Path.DirectorySeparatorChar + "SF402_pallet_flag" + IO.Path.DirectorySeparatorChar

            ' If creation fails, the error is only logged; the job is still built, and print will
            ' then fail when it writes the file.
            If Not IO.Directory.Exists(FileDirectory) Then
                IO.Directory.CreateDirectory(FileDirectory)
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_sf402 - New, message: " + ex.Message)
        End Try

    End Sub

    Public Overrides Function Prepare() As Boolean
        Try
            ' Each of the four steps has its own Try, so a failure in one still lets the later
            ' steps run. Any failure makes Prepare return False, but the values set by the
            ' successful steps remain.
            Dim result As Boolean = True

            Try
                ' This step sets strPrinter_name to a printer name, which the printer lookup at
                ' the end replaces with a number.
                If Not ParsePrintText() Then result = False
            Catch ex As Exception
                result = False
                logg("Exception in Print_job_sf304 - Prepare, when parseing PrintText, message: " + ex.Message)
            End Try

            Try
                ' A true last_op sets "J"; false, DBNull or an invalid dataset leave the initial
                ' "N".
                Dim ds As DataSet = objws.fensavo_get_work_order(strCompany_id, strCompany_key, strMachine_id, strCard_no, strWork_order_no)
                If ds_is_valid(ds) Then
                    If CBool(IIf(IsDBNull(ds.Tables(0).Rows(0)("last_op")), False, ds.Tables(0).Rows(0)("last_op"))) Then
                        strLastOp = "J"
                    End If
                End If
            Catch ex As Exception
                logg("Exception in Print_Job_sf402 - Prepare, when reading last op, message: " + ex.Message)
                result = False
            End Try

            Try
                ' Reads the location field of sf402_print_file_location and keeps the first column
                ' of the first row. With no rows, ExternalFileDirectory stays "" and print skips
                ' the copy.
                Dim jsonsender As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_multitable_value)
                Dim response As New FensavoReturnData

                jsonsender.AddValue("company_id", strCompany_id)
                jsonsender.AddValue("company_key", strCompany_key)
                jsonsender.AddValue("table_name", "sf402_print_file_location")
                jsonsender.AddValue("field_name", "location")
                response = jsonsender.Execute()
                If response IsNot Nothing Then
                    Dim ds As DataSet = response.GetReturnValue
                    If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 AndAlso ds.Tables(0).Columns.Count > 0 Then
                        ExternalFileDirectory = response.GetReturnValue.Tables(0).Rows(0)(0).ToString
                    End If
                End If
            Catch ex As Exception
                logg("Exception in Print_Job_sf402 - Prepare, when reading file location, message: " + ex.Message)
                result = False
            End Try

            Try
                ' Replaces the printer name with its printer_no from the first row whose
                ' printer_name matches. E.g. name "Line2" with printer_no "7" becomes "7". If
                ' nothing matches, the name is kept.
                Dim ds As DataSet = objws.fensavo_get_company_printers(strCompany_id, strCompany_key)
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        If strPrinter_name = IIf(IsDBNull(row("printer_name")), "", row("printer_name")) Then
                            strPrinter_name = IIf(IsDBNull(row("printer_no")), "", row("printer_no"))
                            Exit For
                        End If
                    Next
                End If
            Catch ex As Exception
                logg("Exception in Print_job_sf304 - Prepare, unable to get new printer number.")
                result = False
            End Try
            Return result
        Catch ex As Exception
            logg("Exception in Print_Job_sf402 - Prepare, message: " + ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function print() As Boolean

        Try
            ' Builds a [Print] section of key=value lines from the work order, operation, good
            ' quantity, printer number, employee and the "J"/"N" flag.
            Dim strFileContent As String = "[Print]" + vbNewLine
            strFileContent += "TO=" + strWork_order_no + vbNewLine
            strFileContent += "Rad=" + strOp_number + vbNewLine
            strFileContent += "Antal=" + DoubleToString(dblGood_qty) + vbNewLine
            strFileContent += "Skrivare=" + strPrinter_name + vbNewLine
            strFileContent += "Signatur=" + strEmployee + vbNewLine
            strFileContent += "Lagerflagga=" + strLastOp + vbNewLine


            Dim d As Date = Now
            ' The date parts are joined without padding, e.g. day-of-year 45, hour 9, minute 3
            ' append "4593" after the year. Record number, machine and card then follow, so the
            ' same job printed twice in one minute gets the same name.
            Dim strFileName As String = DatePart(DateInterval.Year, d) & DatePart(DateInterval.DayOfYear, d) & DatePart(DateInterval.Hour, d) & DatePart(DateInterval.Minute, d)
            strFileName += "_" & intRecord_no & "_" + strMachine_id + "_" + strCard_no + ".txt"
            Dim fileName As String = FileDirectory + strFileName


            ' Opening the StreamWriter with append True means a file that already has this name
            ' gets the new section added after the old content.
            If Not IO.File.Exists(fileName) Then
                IO.File.Create(fileName).Dispose()
            End If
            Dim fw As New StreamWriter(fileName, True)
            fw.Write(strFileContent)
            fw.Close()
            ' The copy runs only when Prepare found a folder and that folder exists; it overwrites
            ' any file of the same name there.
            If Not String.IsNullOrEmpty(ExternalFileDirectory) Then
                If IO.Directory.Exists(ExternalFileDirectory) Then
                    If Not ExternalFileDirectory.EndsWith(IO.Path.DirectorySeparatorChar) Then ExternalFileDirectory += IO.Path.DirectorySeparatorChar
                    Dim externalFileName As String = ExternalFileDirectory + strFileName
                    If IO.File.Exists(fileName) Then
                        IO.File.Copy(fileName, externalFileName, True)
                    End If
                End If
            End If
            ' Success depends only on the local write; a skipped external copy still returns True.
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf402 - print, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The printer name is the third field, e.g. "1;WO1;PR5;2" gives "PR5". With fewer than three
    ''' fields, the index error is caught, False is returned and strPrinter_name is left unchanged.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            'protocolVersion; workorderno; printername; number of copies; operator ; pcname; account name

            Dim args As String() = strPrint_text.Split(";")

            strPrinter_name = args(2)

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf402 - parsePrintText, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The written file is left in place; nothing is removed after printing.
    ''' </summary>
    Public Overrides Function CleanUp() As Boolean
        Return True
    End Function
End Class

''' <summary>
''' Class to handle sf418 pallet flag
''' </summary>
''' <remarks></remarks>
Public Class Print_Job_sf418
    Inherits Pallet_Flag_Print_Job


    ''' <summary>
    ''' Adds no state beyond what the base reads from the row.
    ''' </summary>
    Public Sub New(ByVal row As DataRow)
        MyBase.New(row)

    End Sub
    ''' <summary>
    ''' Remove used resources after a print job
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function CleanUp() As Boolean
        Try
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf418 - CleanUp, message: " + ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function ParsePrintText() As Boolean
        Try

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf418 - ParsePrintText, message: " + ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function print() As Boolean
        Try
            ' Reports success without sending anything; this job only writes the log line.
            logg("Print_Job_sf418 - SF418 printjobs is printed by fensavo ERP")
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf418 - print, message: " + ex.Message)
        End Try
        logg("m3 print false")
        Return False
    End Function

    ''' <summary>
    ''' prepeares other data but returns true
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Prepare() As Boolean
        ' Nothing to prepare, so the job is ready as soon as it is constructed.
        Try
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf418 - Prepare, message: " + ex.Message)
        End Try
        Return False
    End Function
End Class



''' <summary>
''' Sends a label command straight to a printer over TCP, using the address, port and optional
''' channel stored in strRow_printer.
''' </summary>
Public Class Print_Job_sf444
    Inherits Pallet_Flag_Print_Job

    Private partNo As String
    Private printerIp, printerPort As String
    Private message As String
    Public Sub New(ByVal row As DataRow)
        MyBase.New(row)
        Try
            ' A missing column, or a value that cannot become a String, leaves partNo empty, and
            ' Prepare then fails its check.
            partNo = row("part_no")


        Catch ex As Exception
            partNo = ""

        End Try

    End Sub

    ''' <summary>
    ''' Builds the printer command from the row printer setting and the operation description
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Prepare() As Boolean
        Try
            ' strRow_printer is split on ":" into IP, port and an optional channel. With two
            ' parts, channel stays "11"; with one part, printerPort stays Nothing and the check
            ' below fails.
            Dim printerInfo As String() = strRow_printer.Split(":")
            printerIp = printerInfo(0)
            If printerInfo.Length > 1 Then printerPort = printerInfo(1)
            Dim channel As String = 11
            If printerInfo.Length > 2 Then
                channel = printerInfo(2)
            End If
            Dim opDescription As String = getOpDescription()
            ' E.g. description "ABC" and channel "11" give Chr(2) + "TZABC.00I;11" + CR + Chr(3);
            ' print sends this as ASCII.
            message = Chr(2) & "TZ" + opDescription + ".00I;" + channel & vbCr & Chr(3)
            If Not String.IsNullOrEmpty(printerIp) AndAlso Not String.IsNullOrEmpty(printerPort) _
                    AndAlso Not String.IsNullOrEmpty(message) AndAlso Not String.IsNullOrEmpty(partNo) Then
                Return True
            Else
                logg("Print_Job_sf444 - Could not create Ip: " + printerIp + ", or port: " + printerPort + ", or message: " + message + " or partNo " + partNo)
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_sf444 - Prepare, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Falls back to partNo when the work-order data is invalid or its op_description is DBNull.
    ''' </summary>
    Private Function getOpDescription() As String
        Dim ds As DataSet = load_work_order_info()
        If ds_is_valid(ds) Then
            Dim tmp As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("op_description")), partNo, ds.Tables(0).Rows(0).Item("op_description"))
            logg("getOpDescription, using new opDestiption: " + tmp)
            Return tmp
        End If
        Return partNo

    End Function

    ''' <summary>
    ''' Queries work-order info by card number; a missing response returns Nothing, and ds_is_valid
    ''' in the caller then leads to the partNo fallback. Exceptions reach Prepare's Catch.
    ''' </summary>
    Private Function load_work_order_info() As DataSet
        Dim fensavoJsonSender As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_wo_info)
        Dim fensavoResponse As New FensavoReturnData
        logg("Get work order info for card_no " + strCard_no)
        fensavoJsonSender.AddValue("card_no", strCard_no)
        fensavoResponse = fensavoJsonSender.Execute()
        If Not fensavoResponse Is Nothing Then
            load_work_order_info = fensavoResponse.GetReturnValue
        Else
            load_work_order_info = Nothing
        End If

    End Function

    Public Overrides Function print() As Boolean
        ' Declared outside the Try so Finally can close them. Each Close has its own Try, so a
        ' failure closing the stream still lets the client close.
        Dim stream As NetworkStream
        Dim client As TcpClient
        Try

            logg("Print_Job_sf444 - Sending message " + message + " to " + printerIp)
            client = New TcpClient()

            ' IPAddress.Parse accepts only a literal IP address; a host name throws, and print
            ' returns False.
            client.Connect(New IPEndPoint(IPAddress.Parse(printerIp), CInt(printerPort)))

            stream = client.GetStream()
            Dim sendBytes As Byte() = Text.Encoding.ASCII.GetBytes(message)
            logg("we are getting here x0x0")
            ' Logs every outgoing byte as its numeric value.
            For Each _byte In sendBytes
                logg(_byte)
            Next
            stream.Write(sendBytes, 0, sendBytes.Length)

            Dim response As String
            Dim numberOfBytesRead As Integer = 0
            Dim receiveBytes(1000) As Byte

            ' Each read waits at most 1000 ms, and a timeout throws into the Catch and returns
            ' False. The loop ends when the peer closes the connection (0 bytes read) or when the
            ' collected text contains "1OK". Because the check runs on the whole collected text, a
            ' reply split across reads is still found.
            Do
                stream.ReadTimeout = 1000
                numberOfBytesRead = stream.Read(receiveBytes, 0, receiveBytes.Length)
                response += Text.Encoding.ASCII.GetString(receiveBytes, 0, numberOfBytesRead)
                logg(response)
            Loop While numberOfBytesRead > 0 And Not response.Contains("1OK")

            ' True only if the printer's reply contained "1OK".
            Return response.Contains("1OK")


        Catch ex As Exception
            logg("Exception in Print_Job_sf444 - print, message: " + ex.Message)
        Finally
            Try
                If stream IsNot Nothing Then stream.Close()
            Catch ex1 As Exception
            End Try
            Try
                If client IsNot Nothing Then client.Close()
            Catch ex2 As Exception
            End Try
        End Try
        Return False
    End Function

    Public Overrides Function ParsePrintText() As Boolean
        Try
            ' The split result is discarded, so this returns True unless strPrint_text is Nothing.
            strPrint_text.Split(";")
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_Pallet_Flag - parsePrintText, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The socket is already closed in print's Finally, so nothing remains to release.
    ''' </summary>
    Public Overrides Function CleanUp() As Boolean
        Return True
    End Function

End Class
