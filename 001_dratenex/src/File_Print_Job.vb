' Turns one database row describing a print request into output on a named printer or an external
' target. The constructor only stores the row. prepare checks the required columns, copies the
' values into public fields and loads the document bytes into a memory stream, taken from the
' binary column or, for document types, read from full_path. Only a successful prepare sets the
' Prepared flag that print checks. print then dispatches on the extension: PDF, Word and Excel
' documents go through DevExpress components, label jobs become a job file plus trigger file in a
' folder, and SF442 jobs are posted as JSON over HTTP. cleanUp releases the stream, workbook and
' row afterwards.
Imports System.IO
Imports System.Text
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Pdf
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Net.Http

Public Class File_Print_Job
    Private printRow As DataRow
    ''' <summary>
    ''' Columns that prepare insists exist on the row's table. print_text is also read but is not
    ''' listed here, so a table without it makes prepare fail through its general exception handler.
    ''' </summary>
    Private strRequired_column() As String = New String() {"record_no", "company_id", "printer_name", "binary_file", "copies", "full_path",
                                                           "created_date", "printed_date", "processed_status", "comment", "file_extension"}
    ''' <summary>
    ''' The public fields are filled by prepare from the row, so values assigned earlier are
    ''' overwritten, except company_key and the three folder fields, which prepare never sets.
    ''' </summary>
    Public record_no As Integer
    Public company_id As String
    ''' <summary>
    ''' Not read from the row; the caller must assign it. It is passed with company_id when the
    ''' SF442 address is looked up.
    ''' </summary>
    Public company_key As String
    Public printer_name As String
    Public binary_file() As Byte
    Public copies As Integer
    Public full_path As String
    Public created_date As Date
    Public printed_date As Date
    Public processed_status As String
    Public comment As String
    Public file_extension As String
    Public print_text As String
    ''' <summary>
    ''' Base folder for the label job and trigger files. printNiceLabel trims it, appends a
    ''' directory separator if one is missing, and refuses to print when it is empty.
    ''' </summary>
    Public nice_label_folder As String
    ''' <summary>
    ''' Optional; when blank or whitespace, no backup copies are written and no backup folder is
    ''' created.
    ''' </summary>
    Public nice_label_backup_folder As String
    ''' <summary>
    ''' Prefixed verbatim to the layout name, so it needs its own trailing separator: C:\Layouts\
    ''' plus box gives C:\Layouts\box.nlbl.
    ''' </summary>
    Public nice_label_layout_folder As String

    ''' <summary>
    ''' Document bytes read by the PDF, Word and Excel printers; set by prepare and closed by
    ''' cleanUp.
    ''' </summary>
    Private memStream As MemoryStream
    ''' <summary>
    ''' Kept as a field so that cleanUp can dispose the workbook that printXls loaded.
    ''' </summary>
    Private workbook As DevExpress.Spreadsheet.Workbook
    ''' <summary>
    ''' Set True only by a successful prepare, and overwritten by print_SF442 with the outcome of
    ''' its HTTP call; print refuses to run while it is False.
    ''' </summary>
    Private bolPrepared As Boolean = False

    Public Sub New(ByVal printRow As DataRow)
        Me.printRow = printRow
    End Sub

    Public Function prepare() As Boolean
        Try
            ' A missing row or missing column returns False without writing any log entry.
            If (printRow Is Nothing) Then
                Return False
            End If

            For Each strColName As String In strRequired_column
                If (Not (printRow.Table.Columns.Contains(strColName))) Then
                    Return False
                End If
            Next

            ' record_no, company_id and printer_name are mandatory; null values in the remaining
            ' columns are replaced by defaults below.
            If (IsDBNull(printRow("record_no"))) Then
                Return False
            End If

            record_no = CInt(printRow("record_no"))

            If (IsDBNull(printRow("company_id"))) Then
                Return False
            End If

            company_id = CStr(printRow("company_id"))


            If (IsDBNull(printRow("printer_name"))) Then
                Return False
            End If

            printer_name = CStr(printRow("printer_name"))

            If (IsDBNull(printRow("binary_file"))) Then
                binary_file = Nothing
            Else
                binary_file = CType(printRow("binary_file"), Byte())
            End If

            ' A present but zero-length blob rejects the job, whereas a null blob still lets a
            ' document be read from full_path further down.
            If (Not (binary_file Is Nothing)) Then
                If (binary_file.Length = 0) Then
                    Return False
                End If

                memStream = New MemoryStream(binary_file)
                ' Rewinds the stream so that every loader reads from the first byte.
                memStream.Position = 0
            Else
                memStream = Nothing
            End If

            If (IsDBNull(printRow("copies"))) Then
                copies = 1
            Else
                copies = CInt(printRow("copies"))
            End If

            ' Zero or negative counts are normalised, so a stored 0 prints once.
            If (copies <= 0) Then
                copies = 1
            End If

            If (IsDBNull(printRow("full_path"))) Then
                full_path = ""
            Else
                full_path = CStr(printRow("full_path"))
            End If

            If (IsDBNull(printRow("created_date"))) Then
                ' New Date is the minimum DateTime value and acts as the placeholder for a missing
                ' date.
                created_date = New Date
            Else
                created_date = CDate(printRow("created_date"))
            End If

            If (IsDBNull(printRow("printed_date"))) Then
                printed_date = New Date
            Else
                printed_date = CDate(printRow("printed_date"))
            End If

            If (IsDBNull(printRow("processed_status"))) Then
                ' A null status is treated as a new job.
                processed_status = "new"
            Else
                processed_status = CStr(printRow("processed_status"))
            End If

            If (IsDBNull(printRow("comment"))) Then
                comment = ""
            Else
                comment = CStr(printRow("comment"))
            End If

            If (IsDBNull(printRow("file_extension"))) Then
                file_extension = ""
            Else
                file_extension = CStr(printRow("file_extension"))
            End If

            If (IsDBNull(printRow("print_text"))) Then
                print_text = ""
            Else
                print_text = CStr(printRow("print_text"))
            End If

            ' Only the five document types need bytes; label and SF442 jobs are driven by
            ' print_text alone, so they prepare without any file.
            If (isFilePrint()) Then
                If (memStream Is Nothing OrElse memStream.Length = 0) Then
                    ' Check if file exists. If not return.
                    If (Not (String.IsNullOrEmpty(full_path))) Then
                        ' Let's try read the file from full_path
                        Try
                            ' Reads the whole file into memory. A length too large for an Integer
                            ' makes the conversion throw, which the inner catch turns into False.
                            Dim br As BinaryReader = New BinaryReader(File.OpenRead(full_path))
                            Dim databuffer() As Byte = br.ReadBytes(br.BaseStream.Length)
                            br.Close()
                            memStream = New MemoryStream(databuffer, 0, databuffer.Length)
                            memStream.Seek(0, SeekOrigin.Begin)
                        Catch ex As Exception
                            ' Unable to read file from full_path
                            memStream = Nothing
                            ' On a read failure bolPrepared stays False, so print will refuse the
                            ' job.
                            Return False
                        End Try
                    Else
                        Return False
                    End If
                End If
            End If

            bolPrepared = True

            Return True
        Catch ex As Exception
            ' Unexpected errors, such as a missing print_text column or a non-numeric record_no,
            ' are logged and end in False.
            logg("Exception in File_Print_Job - prepare, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Returns True exactly for the types that must have bytes in memStream; prepare uses it to
    ''' decide whether full_path has to be read.
    ''' </summary>
    Public Function isFilePrint() As Boolean
        Dim ft As FileType
        ft = getFileType()
        Return ft = FileType.PDF Or ft = FileType.DOC Or ft = FileType.DOCX Or ft = FileType.XLS Or ft = FileType.XLSX     ' We should probably return False for nice label in this case.
    End Function

    ''' <summary>
    ''' Matches on the suffix of the lower-cased extension, so "PDF", "pdf" and "report.pdf" all
    ''' give PDF. "docx" does not end in "doc", so testing doc first does not hide docx; the same
    ''' holds for xls and xlsx. Anything unmatched gives INVALID.
    ''' </summary>
    Public Function getFileType() As FileType
        If (String.IsNullOrEmpty(file_extension)) Then
            Return FileType.INVALID
        End If

        If (file_extension.ToLower.EndsWith("pdf")) Then
            Return FileType.PDF
        End If

        If (file_extension.ToLower.EndsWith("doc")) Then
            Return FileType.DOC
        End If
        If (file_extension.ToLower.EndsWith("docx")) Then
            Return FileType.DOCX
        End If
        If (file_extension.ToLower.EndsWith("xls")) Then
            Return FileType.XLS
        End If
        If (file_extension.ToLower.EndsWith("xlsx")) Then
            Return FileType.XLSX
        End If

        If (file_extension.ToLower.EndsWith("nice_label")) Then
            Return FileType.NICE_LABEL
        End If
        If (file_extension.ToLower.EndsWith("sf442")) Then
            Return FileType.SF442
        End If

        Return FileType.INVALID
    End Function

    Public Function print() As Boolean
        ' Without a successful prepare (or after a failed SF442 call) nothing is printed.
        If (Not (Prepared)) Then
            Return False
        End If

        ' Both Word types share printDoc and both Excel types share printXls. Those methods call
        ' getFileType again when they need the exact format.
        Select Case (getFileType)
            Case FileType.PDF
                Return printPdf()
            Case FileType.DOC
                Return printDoc()
            Case FileType.DOCX
                Return printDoc()
            Case FileType.XLS
                Return printXls()
            Case FileType.XLSX
                Return printXls()
            Case FileType.NICE_LABEL
                Return printNiceLabel()
            Case FileType.SF442
                Return print_SF442()
            Case FileType.INVALID
                Return False
        End Select

        Return False
    End Function


    ''' <summary>
    ''' Blocks on the asynchronous POST and reports success from the HTTP status alone.
    ''' </summary>
    Private Function print_SF442() As Boolean

        Try
            ' Requires the whole trimmed extension to equal SF442. getFileType accepts any value
            ' ending in sf442, so a value like "x.sf442" reaches this method but falls through to
            ' Return False.
            If Trim(UCase(file_extension)) = "SF442" Then

                Dim sf442Task As Task(Of HttpResponseMessage) = SendSF442PostRequest(printRow)
                ' Blocks the calling thread; SendSF442PostRequest turns its own failures into
                ' responses, so Result is normally a response rather than an exception.
                sf442Task.Wait() ' Ensure the response is fully processed

                If sf442Task.Result.IsSuccessStatusCode Then
                    logg($"Returned from call to SendSF442PostRequest with statusCode [{sf442Task.Result.StatusCode.ToString}] considered printout to be performed.")
                    ' The flag mirrors the outcome, so after a failed call Prepared is False and
                    ' later print calls return False until prepare runs again.
                    bolPrepared = True
                    Return True
                Else
                    logg($"Returned from call to SendSF442PostRequest with statusCode [{sf442Task.Result.StatusCode.ToString}] considered printout NOT to be performed.")
                    bolPrepared = False
                    Return False
                End If
            End If
        Catch ex As Exception
            logg("Exception in File_Print_Job.prepare processing SF442 printout, message : " & ex.Message & vbCrLf &
                 "StackTrace : " & ex.StackTrace)
            Return False
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Loads the stream into a spreadsheet workbook and prints all pages with the requested copy
    ''' count to the named printer.
    ''' </summary>
    Private Function printXls() As Boolean
        Try
            If (memStream Is Nothing OrElse memStream.Length = 0) Then
                logg("Failed to print. Memorystream is empty.")
                Return False
            End If

            workbook = New DevExpress.Spreadsheet.Workbook
            workbook.LoadDocument(memStream)

            Dim prnSettings As PrinterSettings = New PrinterSettings()
            prnSettings.PrinterName = printer_name
            prnSettings.PrintRange = System.Drawing.Printing.PrintRange.AllPages
            ' CShort throws for counts above 32767; the catch logs it and the method returns
            ' False.
            prnSettings.Copies = CShort(copies)

            workbook.Print(prnSettings)

            Return True
        Catch ex As Exception
            logg("Exception in File_Print_Job - printXls, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Builds a label job from print_text, a JSON object of string pairs. Every pair is passed to
    ''' the label file object, together with the copy count and printer. The job is then written as
    ''' files for an external label application to process.
    ''' </summary>
    Private Function printNiceLabel() As Boolean
        Try
            If (String.IsNullOrEmpty(print_text)) Then
                logg("Failed to print. Print_text is empty.")
                Return False
            End If

            Dim dicPrintText As Dictionary(Of String, String)
            Try
                ' The text must be a flat JSON object; values that are nested objects or arrays
                ' make deserialization throw, which rejects the job.
                dicPrintText = JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(print_text)
            Catch ex As Exception
                logg("Failed to print. Unable to parse print text. Message: " & ex.Message)
                Return False
            End Try

            Dim nlf As NiceLabelFile = New NiceLabelFile
            Dim label_file_name As String
            nlf.IgnoreError = True
            nlf.Print = copies.ToString
            nlf.Printer = printer_name

            ' All pairs are copied, including label_layout_file_name itself.
            For Each kvp As KeyValuePair(Of String, String) In dicPrintText
                nlf.SetValue(kvp.Key, kvp.Value)
            Next

            ' The optional key label_layout_file_name picks the layout; when it is missing or
            ' empty, N is used, so {"label_layout_file_name":"box"} selects box.nlbl.
            If (dicPrintText.ContainsKey("label_layout_file_name")) Then
                label_file_name = dicPrintText("label_layout_file_name")
            End If

            If (String.IsNullOrEmpty(label_file_name)) Then
                label_file_name = "N"
            End If
            nlf.Label = nice_label_layout_folder & label_file_name & ".nlbl"


            ' Check that the code paths ends with a slash/backslash
            If (String.IsNullOrEmpty(nice_label_folder)) Then
                logg("Unable to print nice label with record_no " & Me.record_no & ". Label folder is empty.")
                Return False
            End If

            ' Normalises the folder so that C:\Jobs becomes C:\Jobs\ before file names are
            ' appended.
            If (Not (nice_label_folder.Trim.EndsWith(IO.Path.DirectorySeparatorChar))) Then
                nice_label_folder = nice_label_folder.Trim & IO.Path.DirectorySeparatorChar
            End If

            If Not String.IsNullOrWhiteSpace(nice_label_backup_folder) AndAlso (Not (nice_label_backup_folder.Trim.EndsWith(IO.Path.DirectorySeparatorChar))) Then
                nice_label_backup_folder = nice_label_backup_folder.Trim & IO.Path.DirectorySeparatorChar
            End If

            ' Write file with layout information.
            Try
                ' A failure here is only logged; if the folder really is missing, the writes below
                ' throw and the method returns False.
                My.Computer.FileSystem.CreateDirectory(nice_label_folder)
            Catch ex As Exception
                logg("Exception in File_Print_Job - printNiceLabel. Unable to create folder " & nice_label_folder & ". Message: " & ex.Message)
            End Try

            If Not String.IsNullOrWhiteSpace(nice_label_backup_folder) Then
                Try
                    My.Computer.FileSystem.CreateDirectory(nice_label_backup_folder)
                Catch ex As Exception
                    logg("Exception in File_Print_Job - printNiceLabel. Unable to create folder " & nice_label_backup_folder & ". Message: " & ex.Message)
                End Try
            End If

            Dim bolJobWritten As Boolean = False
            Try
                ' Check if there is a trigger_file for this record.
                Dim strIniFileName As String = "fensavo_label" & Me.record_no
                ' A leftover trigger file for the same record means the previous job has not been
                ' picked up yet. If it is younger than two minutes the method returns False so the
                ' job can be retried later; an older one is deleted and the job is rewritten.
                If (My.Computer.FileSystem.FileExists(nice_label_folder & strIniFileName & "_trigger.txt")) Then
                    ' The file has not yet been processed by the NiceLabel application.
                    If (IO.Directory.GetCreationTime(nice_label_folder & strIniFileName & "_trigger.txt") < Now.AddMinutes(-2)) Then
                        ' The file has been in the folder for more than two minutes. Make sure it gets deleted.
                        My.Computer.FileSystem.DeleteFile(nice_label_folder & strIniFileName & "_trigger.txt")
                    Else
                        Return False
                    End If
                End If
                ' The job file is written before the trigger file, so the job is complete on disk
                ' by the time the trigger appears. For record_no 42 the pair is
                ' fensavo_label42_ini.job and fensavo_label42_trigger.txt.
                My.Computer.FileSystem.WriteAllText(nice_label_folder & strIniFileName & "_ini.job", nlf.ToString, False)
                My.Computer.FileSystem.WriteAllText(nice_label_folder & strIniFileName & "_trigger.txt", "trigger" & vbCrLf, False)
                ' Once the main pair is on disk, a failure while writing the backup is logged but
                ' the method still returns True.
                bolJobWritten = True
                If Not String.IsNullOrWhiteSpace(nice_label_backup_folder) Then
                    ' Backup names add a yyyyMMddHHmmss stamp, so repeated jobs for one record do
                    ' not overwrite each other. Now is read separately for each file, so the two
                    ' stamps can differ if a second passes between the writes.
                    My.Computer.FileSystem.WriteAllText(nice_label_backup_folder & strIniFileName & "_" & Now.ToString("yyyyMMddHHmmss") & "_ini.job", nlf.ToString, False)
                    My.Computer.FileSystem.WriteAllText(nice_label_backup_folder & strIniFileName & "_" & Now.ToString("yyyyMMddHHmmss") & "_trigger.txt", "trigger" & vbCrLf, False)
                End If
            Catch ex As Exception
                logg("Exception in File_Print_Job - printNiceLabel, Error when creating file and backup. Message: " & ex.Message)
                If (Not bolJobWritten) Then
                    Return False
                End If
            End Try

            Return True
        Catch ex As Exception
            logg("Exception in File_Print_Job - printNiceLabel, message: " & ex.Message)
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Loads the document in the format chosen from the extension and renders it through a
    ''' printable link to the named printer, with the margin warning and status dialog suppressed.
    ''' </summary>
    Private Function printDoc() As Boolean
        Try
            If (memStream Is Nothing OrElse memStream.Length = 0) Then
                logg("Failed to print. Memorystream is empty.")
                Return False
            End If

            ' The Using blocks dispose the document server, printing system and link even when an
            ' exception is thrown.
            Using docServer As RichEditDocumentServer = New RichEditDocumentServer()

            Select Case (getFileType)
                Case FileType.DOC
                    docServer.LoadDocument(memStream, DevExpress.XtraRichEdit.DocumentFormat.Doc)
                Case FileType.DOCX
                    docServer.LoadDocument(memStream, DevExpress.XtraRichEdit.DocumentFormat.OpenXml)
            End Select

            ' When IsPrintingAvailable is False the block is skipped and the method still returns
            ' True.
            If (docServer.IsPrintingAvailable) Then
                Using ps As PrintingSystem = New PrintingSystem(), printable As PrintableComponentLink = New PrintableComponentLink(ps)
                printable.Component = docServer
                printable.PrintingSystem.ShowMarginsWarning = False
                printable.PrintingSystem.ShowPrintStatusDialog = False
                printable.CreateDocument()
                printable.Print(printer_name)
                End Using
            End If
            End Using

            Return True
        Catch ex As Exception
            logg("Exception in File_Print_Job - printDoc, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Prints the PDF stream through a viewer with the printer, copy count, 300 DPI limit and
    ''' automatic orientation applied.
    ''' </summary>
    Private Function printPdf() As Boolean
        Dim viewer As PdfViewer = Nothing
        ' Records the last step reached so that the exception log shows where printing stopped;
        ' progress = 3 means LoadDocument or the DirectX setting threw.
        Dim progress As Integer = 0
        Try
            If (memStream Is Nothing OrElse memStream.Length = 0) Then
                logg("Failed to print. Memorystream is empty.")
                Return False
            End If
            progress = 1
            viewer = New PdfViewer()
            progress = 2
            viewer.MaxPrintingDpi = 300
            progress = 3
            viewer.LoadDocument(memStream)
            viewer.RenderPageContentWithDirectX = False
            progress = 4

            Dim prnSettings As PrinterSettings = New PrinterSettings()
            progress = 5
            prnSettings.PrinterName = printer_name
            progress = 6
            prnSettings.PrintToFile = False
            progress = 7
            Try
                ' Counts above 32767 overflow CShort, and the job falls back to a single copy
                ' rather than failing as printXls does.
                prnSettings.Copies = CShort(copies)
            Catch ex As Exception
                prnSettings.Copies = CShort(1)
            End Try
            progress = 8
            Dim pdfSettings As PdfPrinterSettings = New PdfPrinterSettings(prnSettings)
            progress = 9
            Try
                ' If the DPI cannot be set, printing continues with the default value.
                pdfSettings.PrintingDpi = 300
            Catch ex As Exception

            End Try
            progress = 10
            pdfSettings.PageOrientation = PdfPrintPageOrientation.Auto
            progress = 11
            viewer.ShowPrintStatusDialog = False

            progress = 12
            viewer.Print(pdfSettings)
            progress = 13
            Return True

        Catch ex As Exception
            logg("Exception in File_Print_Job - printPdf, progress = " & progress & ", message: " & ex.Message)
            Dim strInnerException As String = ""
            ' Collects the whole inner-exception chain into one log entry, one message per line.
            Dim ex2 As Exception = ex.InnerException
            While ex2 IsNot Nothing
                strInnerException &= ex2.Message & vbCrLf
                ex2 = ex2.InnerException
            End While

            If (Not (String.IsNullOrEmpty(strInnerException))) Then
                logg("Exception in File_Print_Job - printPdf, innerexception: " & strInnerException)
            End If
            logg(ex.StackTrace)
        Finally
            ' Runs on every path, including the early return, so the viewer is always disposed
            ' once it has been created.
            If viewer IsNot Nothing Then
                viewer.Dispose()
                viewer = Nothing
            End If
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Call once printing is finished. It closes the stream, drops the row and bytes and disposes
    ''' the workbook; afterwards prepare returns False because printRow is Nothing.
    ''' </summary>
    Public Function cleanUp() As Boolean
        Try
            If (Not (memStream Is Nothing)) Then
                memStream.Close()
                memStream.Dispose()
            End If

            printRow = Nothing
            binary_file = Nothing
            Try
                ' The IsDisposed check avoids a second dispose, and errors here are ignored so
                ' that cleanUp can still return True.
                If (Not (workbook Is Nothing) AndAlso Not (workbook.IsDisposed)) Then
                    workbook.Dispose()
                    workbook = Nothing
                End If
            Catch ex As Exception

            End Try

            Return True
        Catch ex As Exception
            logg("Exception in File_Print_Job - cleanUp, message: " & ex.Message)
        End Try

        Return False
    End Function

    ' Helper function to log all exception messages, including inner exceptions
    Private Sub LogAllExceptions(filename As String, ex As Exception)
        ' Writes one line per exception in the chain, outermost first, to the named log.
        While ex IsNot Nothing
            logg($"Message: {ex.Message}", filename)
            ex = ex.InnerException
        End While
    End Sub

    ' Property to indicate if the file is ready for printing
    Public ReadOnly Property Prepared As Boolean
        Get
            Return bolPrepared
        End Get
    End Property

    ''' <summary>
    ''' The members take the values 0 to 6 in order, and INVALID is pinned to -1.
    ''' </summary>
    Public Enum FileType
        PDF
        DOC
        DOCX
        XLS
        XLSX
        NICE_LABEL
        SF442
        INVALID = -1
    End Enum

    ''' <summary>
    ''' Expected failures are returned as responses rather than thrown, so the caller only checks
    ''' IsSuccessStatusCode. An address lookup error, invalid JSON or a missing printerId gives 400,
    ''' and a failure during the POST gives 500. The payload is the row's print_text, sent
    ''' unchanged.
    ''' </summary>
    Public Async Function SendSF442PostRequest(printRow As DataRow) As Task(Of HttpResponseMessage)

        ' Error handling and logging for URL retrieval
        Dim SF442_address As String
        Try
            ' The target URL comes from a lookup keyed by the company_id and company_key fields
            ' and the fixed names SF442_address and address.
            SF442_address = objws.fensavo_get_multitable_value(Me.company_id, Me.company_key, "SF442_address", "address")
        Catch ex As Exception
            logg($"Exception in SendSF442PostRequest while fetching URL: {ex.Message}")
            Return New HttpResponseMessage(Net.HttpStatusCode.BadRequest) With {
                .ReasonPhrase = ex.Message
            }
        End Try

        ' Prepare JSON payload for logging
        Dim jsonPayload As String = printRow("print_text").ToString()

        ' Parse JSON to check for null printerId specifically
        Dim jsonObject As Newtonsoft.Json.Linq.JObject
        Try
            jsonObject = Newtonsoft.Json.Linq.JObject.Parse(jsonPayload)
        Catch ex As Exception
            logg($"Exception in SendSF442PostRequest while parsing JSON: {ex.Message}")
            Return New HttpResponseMessage(Net.HttpStatusCode.BadRequest) With {
                .ReasonPhrase = ex.Message
            }
        End Try

        ' printerId must be a non-empty top-level property; {"printerId":null} converts to an
        ' empty string and is rejected like a missing key.
        Dim printerId As String = jsonObject("printerId")?.ToString()
        If String.IsNullOrEmpty(printerId) Then
            logg("PrinterID is null or empty in SendSF442PostRequest")
            Return New HttpResponseMessage(Net.HttpStatusCode.BadRequest) With {
                .ReasonPhrase = "PrinterID is null or empty"
            }
        End If

        ' Try logging payload and attempt to make HttpClient instantiation
        Try
            ' The outgoing call is logged to a separate log named SF442_web_calls.txt, and any
            ' error from that logging is ignored.
            logg("Calling URL [" & SF442_address & "] " & vbCrLf & "JSON-payload : " & vbCrLf & jsonPayload, "SF442_web_calls.txt")
        Catch ex As Exception
            ' Swallow exception if logging isn't an option, ensuring we can proceed without disruption
        End Try

        Using client As New Net.Http.HttpClient()
            ' A request that exceeds 30 seconds is cancelled; the resulting exception is caught
            ' below and becomes a 500 response.
            client.Timeout = TimeSpan.FromSeconds(30)

            Try
                Dim strPayload As New StringContent(jsonPayload, Encoding.UTF8, "application/json")

                ' POST Request - Await the web call to complete
                Dim response As HttpResponseMessage = Await client.PostAsync(SF442_address, strPayload).ConfigureAwait(False)

                ' Read the response content 
                If response.IsSuccessStatusCode Then
                    Dim responseBody As String = Await response.Content.ReadAsStringAsync().ConfigureAwait(False)
                    logg($"Response received for record_no [{printRow("record_no")}] - Status: {response.StatusCode}, Body: {responseBody}", "SF442")
                Else
                    logg($"Error in SendSF442PostRequest - Status: {response.StatusCode}, Reason: {response.ReasonPhrase}", "SF442")
                End If

                ' The real response is handed back, and print_SF442 reads only its status code.
                Return response

            Catch ex As Exception
                LogAllExceptions("SF442", ex)
                Return New HttpResponseMessage(System.Net.HttpStatusCode.InternalServerError) With {
                    .ReasonPhrase = ex.Message
                }
            End Try
        End Using
    End Function

End Class
