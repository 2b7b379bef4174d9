' Registers a pallet with a remote Scala service over HTTP and then renders and prints a pallet
' flag PDF. print reads the service addresses from the scala_settings table and loads work order
' data into dsWo. It then gets a load carrier id by GET and stores it as pallet_other_info_1, and
' posts insert-lc with the work order data, storing the result as pallet_other_info_2. Both values
' are also written to the pallet flag history and to PalletFlagRow. PreparePalletFlag then builds
' report, and PrintPalletFlag sends its PDF stream to the printer. If either info value is already
' non-empty, its remote call is skipped.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

Public Class Print_Job_sf425
    Inherits Pallet_Flag_Print_Job

    ''' <summary>
    ''' Base URL for generate-lc and insert-lc, read from the scala_settings field "address".
    ''' Function names are appended with no separator in between, so this value must already end
    ''' where the function name begins.
    ''' </summary>
    Dim scalaReportAddress As String
    ''' <summary>
    ''' Base URL for the label endpoint, read from the scala_settings field "print_address". print
    ''' requires it to be set even though no shown call in print uses it.
    ''' </summary>
    Dim scalaPrintAddress As String

    ''' <summary>
    ''' Filled by load_work_order_info. Row 0 supplies part, quantity, order and delivery data to
    ''' both payload builders.
    ''' </summary>
    Dim dsWo As DataSet

    ''' <summary>
    ''' Set by PreparePalletFlag. PrintPalletFlag returns False while this is Nothing, so Prepare
    ''' must run before Print.
    ''' </summary>
    Dim report As clsReports

    Public Sub New(ByVal row As DataRow)
        MyBase.New(row)
    End Sub
    ''' <summary>
    ''' Only parses the print text. ParsePrintText catches its own exceptions and returns False, so
    ''' the inner handler rarely fires.
    ''' </summary>
    Public Overrides Function Prepare() As Boolean
        Try
            Try
                Return ParsePrintText()
            Catch ex As Exception
                logg("Exception in Print_Job_sf425 - Prepare, when parseing PrintText, message: " & ex.Message)
            End Try
        Catch ex As Exception
            logg("Exception in Print_Job_sf425 - Prepare, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Calls get_multitable_value for one field of scala_settings and returns the first cell of the
    ''' first row as text. It returns "" when the reply, dataset, table, row or column is missing,
    ''' and print treats "" as an absent setting.
    ''' </summary>
    Private Function GetScalaSetting(ByVal field_name As String) As String
        Dim DataToSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_multitable_value)
        Dim dsReturnData As DataSet
        Dim return_data As New FensavoReturnData

        DataToSend.AddValue("company_id", strCompany_id)
        DataToSend.AddValue("company_key", strCompany_key)
        DataToSend.AddValue("table_name", "scala_settings")
        DataToSend.AddValue("field_name", field_name)

        return_data = DataToSend.Execute

        If Not IsNothing(return_data) Then
            dsReturnData = return_data.GetReturnValue
            If Not IsNothing(dsReturnData) Then
                If dsReturnData.Tables.Count > 0 Then
                    If dsReturnData.Tables(0).Rows.Count > 0 Then
                        If dsReturnData.Tables(0).Columns.Count > 0 Then
                            Return return_data.GetReturnValue.Tables(0).Rows(0).Item(0).ToString
                        End If
                    End If
                End If
            End If
        End If
        Return ""

    End Function
    Public Overrides Function print() As Boolean
        Try
            ' Both addresses are read on every print, and Scala_get depends on scalaReportAddress
            ' being set here first.
            scalaReportAddress = GetScalaSetting("address")
            scalaPrintAddress = GetScalaSetting("print_address")

            If String.IsNullOrEmpty(scalaReportAddress) Then
                logg("Print_Job_sf425 - Report address is missing.")
                Return False
            End If
            If String.IsNullOrEmpty(scalaPrintAddress) Then
                logg("Print_Job_sf425 - Print address is missing.")
                Return False
            End If
            ' dsWo must be filled before update_work_order_info, which reads its row 0.
            If Not load_work_order_info() Then
                logg("Print_Job_sf425 - Unable to get work order info")
                Return False
            End If

            ' An id already present, for example from an earlier attempt on the same record, is
            ' reused without asking Scala for a new one. The row item is updated so the report
            ' built from PalletFlagRow shows the id. A failure to set it is only logged.
            If strPallet_other_info_1 = "" Then
                strPallet_other_info_1 = load_carrier_ID()

                Try
                    PalletFlagRow.Item("pallet_other_info_1") = strPallet_other_info_1
                Catch ex As Exception
                    logg("Failed to set pallet_other_info_1, message: " & ex.Message)
                End Try
            End If
            ' load_carrier_ID returns "" on any failure, so the id is checked again after loading.
            If strPallet_other_info_1 = "" Then
                logg("Print_Job_sf425 - load carrier id not loaded, aborting. ")
                Return False
            End If

            ' This runs only after a carrier id exists, because the insert-lc payload sends
            ' strPallet_other_info_1 as loadCarrier.
            If strPallet_other_info_2 = "" Then
                strPallet_other_info_2 = update_work_order_info()

                Try
                    PalletFlagRow.Item("pallet_other_info_2") = strPallet_other_info_2
                Catch ex As Exception
                    logg("Failed to set pallet_other_info_2, message: " & ex.Message)
                End Try
            End If

            ' "" means that either the insert-lc post or the history update failed.
            If strPallet_other_info_2 = "" Then
                logg("Failed to insert work order info, aborting. ")
                Return False
            End If


            ' PreparePalletFlag sets report, and PrintPalletFlag needs it.
            If PreparePalletFlag() Then
                Return PrintPalletFlag()
            End If
            Return False
        Catch ex As Exception
            logg("Exception in Print_Job_sf425 - print, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Requests a new id by GET, for example scalaReportAddress &amp; "generate-lc?Id=1234" for
    ''' record 1234, and takes the raw response body as the id. It saves the id to the pallet flag
    ''' history. It returns "" if the GET returned nothing, if the reply is Nothing, or if call_code
    ''' is non-zero.
    ''' </summary>
    Private Function load_carrier_ID() As String
        Dim lc_id As String
        Dim lc_id_from_import As String

        lc_id = Scala_get("generate-lc?Id=" & intRecord_no)

        If Not String.IsNullOrEmpty(lc_id) Then
            Dim jsonDataToSave As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_pallet_flag_history)
            Dim reply As New FensavoReturnData

            jsonDataToSave.AddValue("company_id", strCompany_id)
            jsonDataToSave.AddValue("company_key", strCompany_key)
            jsonDataToSave.AddValue("record_no", intRecord_no)
            jsonDataToSave.AddValue("pallet_other_info_1", lc_id)
            reply = jsonDataToSave.Execute

            If Not IsNothing(reply) Then
                If reply.call_code = 0 Then 'result OK 
                    Return lc_id
                End If
            End If 'If Not IsNothing(reply) Then
        End If ' if empty lc id
        Return ""
    End Function

    Private Function load_work_order_info() As Boolean
        ' Only card_no is sent, without company id or key.
        Dim jsonDataToSave As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_wo_info)
        Dim reply As New FensavoReturnData

        logg("Get work order info for card_no " + strCard_no)

        jsonDataToSave.AddValue("card_no", strCard_no)

        reply = jsonDataToSave.Execute

        If Not IsNothing(reply) Then
            ' dsWo is assigned even when ds_is_valid rejects it. update_work_order_info checks the
            ' tables and rows again on its own.
            dsWo = reply.GetReturnValue
            Return ds_is_valid(dsWo)
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns the text from Scala_post, which is "Ok" on success and "" on any failure. It also
    ''' returns "" when the history update fails, so print treats "" as not registered. When the
    ''' history update throws, the error is logged and the text from Scala_post is returned.
    ''' </summary>
    Private Function update_work_order_info() As String
        ' Row 0 is read directly below, so at least one table with one row is required.
        If Not IsNothing(dsWo) AndAlso dsWo.Tables.Count > 0 AndAlso dsWo.Tables(0).Rows.Count > 0 Then


            Dim objArtList As New List(Of clsScalaInsertArticle)
            Dim objArt As New clsScalaInsertArticle


            objArt.orderNr = strWork_order_no
            ' IIf evaluates both branches, so the column is read twice. A DBNull value becomes ""
            ' for text fields and 0 for numeric fields.
            objArt.articleNr = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("part_no")), "", dsWo.Tables(0).Rows(0).Item("part_no"))
            ' The reported quantity is the good quantity, and the scrapped quantity is always sent
            ' as 0.
            objArt.quantity = dblGood_qty
            objArt.quantityLeftInTO = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("remaining_op_qty")), 0, dsWo.Tables(0).Rows(0).Item("remaining_op_qty"))
            objArt.totalQuantity = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("work_order_qty")), 0, dsWo.Tables(0).Rows(0).Item("work_order_qty"))
            objArt.scrappedQuantity = 0

            objArt.artBeskrivning1 = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("part_description")), "", dsWo.Tables(0).Rows(0).Item("part_description"))
            objArt.artBeskrivning2 = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("part_info1")), "", dsWo.Tables(0).Rows(0).Item("part_info1"))
            objArt.productionCode = strMachine_id
            objArt.operation = strOp_number
            ' Operation and position both carry the operation number.
            objArt.position = strOp_number

            'numeric string
            objArt.runTime = 0

            objArtList.Add(objArt)


            Dim objLc As New clsScalaInsertLC

            objLc.reportingSystemName = "Fensavo"
            objLc.testMode = False
            objLc.reportOperation = strOp_number
            objLc.loadCarrier = strPallet_other_info_1
            objLc.noFileGeneration = False
            ' batchID is declared String, so the pallet number is converted to text.
            objLc.batchID = intPallet_no
            ' The remaining quantity is sent both on the article and on the load carrier.
            objLc.quantityLeftInTO = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("remaining_op_qty")), 0, dsWo.Tables(0).Rows(0).Item("remaining_op_qty"))
            objLc.articles = objArtList.ToArray


            objLc.customerOrderNr = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("customer_order_no")), "", dsWo.Tables(0).Rows(0).Item("customer_order_no"))
            objLc.productionDate = dtPrint_date
            objLc.printerName = strPrinter_name

            objLc.plannedDelivery = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("last_planned_end_time")), "", dsWo.Tables(0).Rows(0).Item("last_planned_end_time"))



            objLc.prodGroup = strMachine_id
            objLc.signum = strEmployee


            Dim result As String = ""
            ' Scala_post is called outside the Try below. Any exception other than a WebException
            ' therefore reaches print's handler, which makes print return False.
            result = Scala_post(scalaReportAddress, "insert-lc", objLc)
            Try
                Dim jsonDataToSave As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_pallet_flag_history)
                Dim reply As New FensavoReturnData

                jsonDataToSave.AddValue("company_id", strCompany_id)
                jsonDataToSave.AddValue("company_key", strCompany_key)
                jsonDataToSave.AddValue("record_no", intRecord_no)
                ' The history stores "Ok" or "", whichever Scala_post returned.
                jsonDataToSave.AddValue("pallet_other_info_2", result)
                reply = jsonDataToSave.Execute

                If Not IsNothing(reply) Then
                    If reply.call_code = 0 Then 'result OK 
                        Return result
                    End If
                End If 'If Not IsNothing(reply) Then
            Catch ex As Exception
                logg("Exception in Print_Job_sf425 - update_work_order_info, history update, message: " & ex.Message)
                Return result
            End Try
            Return ""

        Else
            logg("Print_job_sf425 - Unable to get work order info. Work order is missing.")
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Builds the same article and load carrier data as the insert-lc payload, using clsScalaLabel,
    ''' and posts it to scalaPrintAddress &amp; "label". It reads row 0 of dsWo without checking, so
    ''' dsWo must already hold a row.
    ''' </summary>
    Private Function print_scala_pallet_flag() As String
        Dim objArtList As New List(Of clsScalaInsertArticle)
        Dim objArt As New clsScalaInsertArticle


        objArt.orderNr = strWork_order_no
        objArt.articleNr = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("part_no")), "", dsWo.Tables(0).Rows(0).Item("part_no"))
        objArt.quantity = dblGood_qty
        objArt.quantityLeftInTO = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("remaining_op_qty")), 0, dsWo.Tables(0).Rows(0).Item("remaining_op_qty"))
        objArt.totalQuantity = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("work_order_qty")), 0, dsWo.Tables(0).Rows(0).Item("work_order_qty"))
        objArt.scrappedQuantity = 0

        objArt.artBeskrivning1 = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("part_description")), "", dsWo.Tables(0).Rows(0).Item("part_description"))
        objArt.artBeskrivning2 = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("part_info1")), "", dsWo.Tables(0).Rows(0).Item("part_info1"))
        objArt.productionCode = strMachine_id
        objArt.operation = strOp_number
        objArt.position = strOp_number

        'numeric string
        objArt.runTime = 0

        objArtList.Add(objArt)


        Dim objLabel As New clsScalaLabel

        objLabel.reportingSystemName = "Fensavo"
        objLabel.testMode = False
        objLabel.reportOperation = strOp_number
        objLabel.loadCarrier = strPallet_other_info_1
        objLabel.noFileGeneration = False
        objLabel.batchID = intPallet_no
        objLabel.quantityLeftInTO = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("remaining_op_qty")), 0, dsWo.Tables(0).Rows(0).Item("remaining_op_qty"))
        objLabel.articles = objArtList.ToArray

        objLabel.customerOrderNr = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("customer_order_no")), "", dsWo.Tables(0).Rows(0).Item("customer_order_no"))
        objLabel.productionDate = dtPrint_date
        objLabel.printerName = strPrinter_name

        objLabel.plannedDelivery = IIf(IsDBNull(dsWo.Tables(0).Rows(0).Item("last_planned_end_time")), "", dsWo.Tables(0).Rows(0).Item("last_planned_end_time"))

        objLabel.prodGroup = strMachine_id
        objLabel.signum = strEmployee


        Return Scala_post(scalaPrintAddress, "label", objLabel)

    End Function


    ''' <summary>
    ''' Serializes payload with Json.NET and posts the UTF-8 bytes as application/json to address
    ''' &amp; functionName. It returns "Ok" only when the status is 200 and "" in every other case.
    ''' WebExceptions are logged, but other exceptions reach the caller.
    ''' </summary>
    Private Function Scala_post(ByVal address As String, functionName As String, ByVal payload As Object) As String
        ' UTF8Encoding keeps non-ASCII characters such as å or ö in a part description intact.
        Dim encoding As New UTF8Encoding(False)
        Dim dsReportSettings As DataSet = New DataSet
        Dim dsImportLog As DataSet = New DataSet
        Try

            logg("Post to " & address & functionName)

            Dim json As String
            json = JsonConvert.SerializeObject(payload)
            logg("Payload " & json)
            Dim request As HttpWebRequest = HttpWebRequest.Create(address + functionName)
            Dim byteArray() As Byte = encoding.GetBytes(json)

            ' Construct the HttpWebRequest
            request.Method = "POST"
            request.ContentType = "application/json"
            request.Accept = "application/json"

            ' Request stream is populated
            Dim rs As Stream = request.GetRequestStream
            rs.Write(byteArray, 0, byteArray.Length)
            ' The request body must be written and closed before GetResponse sends the request.
            rs.Close()

            Using response As HttpWebResponse = request.GetResponse()
            Dim dataStream As Stream = response.GetResponseStream()
            Using reader As New StreamReader(dataStream)
            Dim strResponseString As String = reader.ReadToEnd
            logg("Returned string: " & strResponseString.ToString)

            ' A 4xx or 5xx status makes GetResponse throw. A 2xx status other than 200, such as
            ' 201, is logged and falls through to "".
            If response.StatusCode = HttpStatusCode.OK Then
                Return "Ok"
            End If
            End Using
            End Using

        Catch ex As WebException
            Dim sJalvonor As String = "<Error> - " & ex.Message
            Dim responseText As String = ""
            ' The server's error body is added to the log text when present. ContentLength is -1
            ' when unknown, and that case is still read.
            If Not ex.Response Is Nothing AndAlso ex.Response.ContentLength <> 0 Then
                Using stream = ex.Response.GetResponseStream()
                    Using reader = New StreamReader(stream)
                        responseText = reader.ReadToEnd()
                    End Using
                End Using
            End If
            If String.IsNullOrEmpty(responseText) = False Then sJalvonor += " - " & responseText

            logg("Exception in Print_job_sf425 - Scala_post: " & sJalvonor)


        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Performs a GET on scalaReportAddress &amp; functionName and returns the body for any status
    ''' that does not throw. It returns "" on failure. Exceptions other than WebException are also
    ''' sent to bugsnagClient.
    ''' </summary>
    Private Function Scala_get(ByVal functionName As String) As String


        Try
            Dim url As String = scalaReportAddress + functionName
            logg("Generate lc using GET on " & url)

            Dim request As HttpWebRequest = HttpWebRequest.Create(url)
            request.Method = "GET"
            request.UserAgent = "fensavo"

            Using response As HttpWebResponse = request.GetResponse()
            Dim dataStream As Stream = response.GetResponseStream()
            Using reader As New StreamReader(dataStream)
            Dim strResponseString As String = reader.ReadToEnd
            logg("Response: " & strResponseString)

            Return strResponseString
            End Using
            End Using
        Catch ex As WebException
            logg("WebException occured in Print_Job_sf425 - Scala_get, message: " & ex.Message)
            logg("http response: " & ex.Status)
        Catch ex As Exception
            logg("Exception occured in Print_Job_sf425 - Scala_get, message: " & ex.Message)
            bugsnagClient.Notify(ex)
        End Try
        Return ""
    End Function
    Public Function PreparePalletFlag() As Boolean
        Try
            Dim report_xml As String = ""
            Dim reportResult As String = ""

            Dim machine_parameters As New Dictionary(Of String, String)
            machine_parameters.Add("machine_id", strMachine_id)
            Dim requestDescriptor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificTouchParameters, False, machine_parameters)

            Dim datasetTouchParameters As DataSet = usFensavo.dataManager.loadSynchronusData(requestDescriptor)
            ' Integer.MinValue marks that no layout was found. In that case the settings lookup is
            ' skipped and the report is built with an empty report_xml.
            Dim intReport_layout As Integer = Integer.MinValue

            If Not IsNothing(datasetTouchParameters) Then
                If datasetTouchParameters.Tables.Count > 0 Then
                    If datasetTouchParameters.Tables(0).Rows.Count > 0 Then

                        intReport_layout = datasetTouchParameters.Tables(0).Rows(0).Item("layout")
                    End If
                End If
            End If
            logg("Trying to load record no [" & intRecord_no & "] in pallet_flag_sf249.vb, method print, started generating report")

            ' Called again so that strPrinter_name is filled from the print text when it was
            ' empty.
            ParsePrintText()

            If intReport_layout >= 0 Then

                ' The layout number is passed as the record number of the report settings to load.
                Dim ds As DataSet = objws.fensavo_get_report_settings_by_record_no(strCompany_id, strCompany_key, intReport_layout)

                If Not IsNothing(ds) Then
                    If ds.Tables.Count > 0 Then
                        If ds.Tables(0).Rows.Count > 0 Then

                            report_xml = ds.Tables(0).Rows(0).Item("xml_data")

                        End If 'If ds.Tables(0).Rows.Count > 0 Then 
                    End If 'If ds.Tables.Count > 0 Then
                End If ' If Not IsNothing(ds) Then

            End If

            'WOP2/Installningar
            Dim Params As New Dictionary(Of String, String)
            Params.Add("txtWork_order_no", strWork_order_no)
            Params.Add("txtOp_no", strOp_number)
            Params.Add("txtCard_no", strCard_no)
            Params.Add("pallet_flag_history_record_no", intRecord_no)
            ' The dictionary is typed (Of String, String), so the record number and 0 are
            ' converted to text before DictionaryToXml.
            Params.Add("seScrapedQuantity", 0)

            Dim parametersXMl As String = DictionaryToXml(Params)

            ' PalletFlagRow is passed in, so the info values written by print appear on the flag.
            report = New clsReport_pallet_flag("pallet_flag", report_xml, True, "", "", True, parametersXMl, False, strCompany_id, strCompany_key, True, PalletFlagRow)

            reportResult = report.CreateReport

            If String.IsNullOrEmpty(reportResult) = False Then
                logg("Print_job_pallet_flag - Prepare, result: " & reportResult)
            End If

            ' CreateReport returns "" on success, and any other text is treated as an error
            ' message.
            Return reportResult = ""
        Catch ex As Exception
            logg("Exception in Print_Job_Pallet_Flag - Prepare, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Loads report.msMemory_stream into a DevExpress PdfViewer and prints it at 300 dpi to
    ''' strPrinter_name. It returns True only after Print completes without throwing.
    ''' </summary>
    Public Function PrintPalletFlag() As Boolean
        Try

            If report IsNot Nothing Then
                logg("Trying to load record no [" & intRecord_no & "] in pallet_flag_sf249.vb, method print")
                Using pvMyViewer As DevExpress.XtraPdfViewer.PdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
                logg("PDF viewer created")
                pvMyViewer.MaxPrintingDpi = 300
                pvMyViewer.LoadDocument(report.msMemory_stream)
                logg("memory stream loaded [" & intRecord_no & "]")


                Dim printerSettings As Printing.PrinterSettings = New Printing.PrinterSettings()
                printerSettings.PrinterName = strPrinter_name
                printerSettings.PrintToFile = False

                ' If the copy count is rejected by PrinterSettings, one copy is printed instead.
                Try
                    printerSettings.Copies = intNumber_of_copies
                Catch ex As Exception
                    printerSettings.Copies = 1
                End Try

                logg("printer settings created [" & intRecord_no & "]")
                Dim myPdfPrinterSettings As New DevExpress.Pdf.PdfPrinterSettings(printerSettings)
                logg("pdfPrinterSettings created [" & intRecord_no & "]")

                myPdfPrinterSettings.PrintingDpi = 300
                myPdfPrinterSettings.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto

                ' Hides the print status dialog so printing proceeds without user interaction.
                pvMyViewer.ShowPrintStatusDialog = False

                logg("Trying to print [" & intRecord_no & "]")

                pvMyViewer.Print(myPdfPrinterSettings)

                logg("Printed [" & intRecord_no & "] successfully.")
                Return True
                End Using
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_Pallet_Flag - print, message: " & ex.Message)
            ' InnerException can be Nothing. The resulting exception is swallowed so the outer
            ' handler still returns False.
            Try
                logg("Exception in Print_Job_Pallet_Flag - print, inner exception message: " & ex.InnerException.Message)
            Catch ex2 As Exception

            End Try

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Splits strPrint_text on ";". Field 0 becomes the print type, and field 4 becomes the printer
    ''' name only when no name is already set. For example, "A;b;c;d;PRN1" gives type "A" and
    ''' printer "PRN1". With fewer than five fields and no printer name, the index throws and the
    ''' method returns False.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try

            Dim array() As String = strPrint_text.Split(";")

            strPrint_type = array(0)
            If String.IsNullOrEmpty(strPrinter_name) Then
                strPrinter_name = array(4)
            End If

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_Pallet_Flag - parsePrintText, message: " & ex.Message)

        End Try
        Return False
    End Function

    ''' <summary>
    ''' No resources are held, so there is nothing to release.
    ''' </summary>
    Public Overrides Function CleanUp() As Boolean
        Return True
    End Function

End Class
