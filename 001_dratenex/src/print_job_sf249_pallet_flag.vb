' Prints a pallet flag or label for one queued job row. ParsePrintText fills job fields from the
' semicolon-separated print text only where the row has not already set them. Prepare gets layout
' XML from GetLayout and renders the report with an XML override of the job values, and print
' sends the rendered PDF to the printer. GetLayout looks layouts up by setting name first and by
' record number second, caching both in shared dictionaries that serve every job until
' ClearDictionaries empties them. ShouldRunReportNow does its own parse and layout fetch, then
' lets the pallet flag report decide whether the job runs now.
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Public Class Print_Job_sf249_Pallet_Flag
    Inherits Pallet_Flag_Print_Job
    Dim strPorder As String
    Dim strScrap_qty As String = "0"
    ''' <summary>
    ''' Both layout ids use MinValue as "not yet known"; DownloadLayoutId fills them from the
    ''' machine's touch parameters while they are negative.
    ''' </summary>
    Dim intPallet_flag_layout As Integer = Integer.MinValue
    Dim intLabel_layout As Integer = Integer.MinValue
    Dim report As clsReports
    Dim PalletFlagRow As DataRow
    ''' <summary>
    ''' Set only when the row's pallet_no is exactly 0; GetLayout then tries the zero_pallet_flag
    ''' layout name first.
    ''' </summary>
    Dim is_zero_flag As Boolean = False
    ''' <summary>
    ''' Shared across all instances: layout XML keyed by setting name, and layout XML keyed by
    ''' report settings record number.
    ''' </summary>
    Public Shared dictNameLayout As New Dictionary(Of String, String)
    Public Shared dictRecordNoLayout As New Dictionary(Of Integer, String)

    Sub New(row As DataRow)
        MyBase.New(row)
        PalletFlagRow = row
    End Sub

    Public Overrides Function CleanUp() As Boolean
        If report IsNot Nothing Then
            report.CleanUp()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Empties both layout caches and the report class's own caches, so later jobs load layouts
    ''' from the server again.
    ''' </summary>
    Public Shared Sub ClearDictionaries()
        dictNameLayout.Clear()
        dictRecordNoLayout.Clear()
        clsReport_pallet_flag.ClearDictionaries()
    End Sub


    Public Overrides Function ParsePrintText() As Boolean
        Try
            ' The zero flag comes from the row, so it is set before the text is read and a short
            ' print text does not skip it.
            If PalletFlagRow IsNot Nothing Then
                If PalletFlagRow.Table.Columns.Contains("pallet_no") Then
                    ' A DBNull pallet_no maps to -1, so only a stored 0 marks a zero flag.
                    If CInt(IIf(IsDBNull(PalletFlagRow.Item("pallet_no")), -1, PalletFlagRow.Item("pallet_no"))) = 0 Then
                        is_zero_flag = True
                    End If
                End If
            End If
            ' Index 5 is never read. Index 7 must hold a numeric layout record number, or the
            ' conversion throws and the whole parse returns False.
            Dim arrPrint_text_components() As String = strPrint_text.Split(";")
            strPrint_type = arrPrint_text_components(0)
            If String.IsNullOrEmpty(strCard_no) Then
                strCard_no = arrPrint_text_components(1)
            End If
            strPorder = arrPrint_text_components(2)
            If String.IsNullOrEmpty(strOp_number) Then
                strOp_number = arrPrint_text_components(3)
            End If
            If String.IsNullOrEmpty(strMachine_id) Then
                strMachine_id = arrPrint_text_components(4)
            End If
            ' Printer order of precedence: an existing strPrinter_name, then strRow_printer, then
            ' the seventh text part.
            If String.IsNullOrEmpty(strPrinter_name) Then
                If Not String.IsNullOrEmpty(strRow_printer) Then
                    strPrinter_name = strRow_printer
                Else
                    strPrinter_name = arrPrint_text_components(6)
                End If
            End If
            intPallet_flag_layout = arrPrint_text_components(7)
            ' The ninth part is optional; when it is missing, the index error is caught and the
            ' scrap quantity becomes "0".
            Try
                strScrap_qty = arrPrint_text_components(8)
            Catch edd As Exception
                strScrap_qty = 0
            End Try


            Return True
        Catch e As Exception
            logg("Exception in Print_Job_Pallet_Flag - parsePrintText, message: " & e.Message)
        End Try
        Return False
    End Function

    Public Overrides Function Prepare() As Boolean
        Try

            logg("Trying to load record no [" & intRecord_no & "] in pallet_flag_sf249.vb, method print, started generating report")

            ' Fills the fields that GetLayout and the override below read.
            ParsePrintText()

            Dim strLayout As String = GetLayout()

            Dim dictPalletFlagdata As New Dictionary(Of String, String)
            dictPalletFlagdata.Add("txtWork_order_no", strWork_order_no)
            dictPalletFlagdata.Add("txtOp_no", strOp_number)
            dictPalletFlagdata.Add("txtCard_no", strCard_no)
            dictPalletFlagdata.Add("pallet_flag_history_record_no", CStr(intRecord_no))
            dictPalletFlagdata.Add("seScrapedQuantity", strScrap_qty)

            Dim strOverride As String = DictionaryToXml(dictPalletFlagdata)


            ' The job row is also passed to the report. A non-empty result from CreateReport is
            ' logged and counts as failure.
            report = New clsReport_pallet_flag("pallet_flag", strLayout, True, "", "", True, strOverride, False, strCompany_id, strCompany_key, False, PalletFlagRow)
            Dim res As String = report.CreateReport()
            If Not String.IsNullOrEmpty(res) Then
                logg("Print_job_pallet_flag - Prepare, result: " & res)
            End If
            Return res = ""
        Catch e As Exception
            logg("Exception in Print_Job_Pallet_Flag - Prepare, message: " & e.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns layout XML, or an empty or Nothing value if none is found. It tries the zero-flag
    ''' setting name, then a name lookup, then a record-number lookup.
    ''' </summary>
    Private Function GetLayout() As String
        Dim res As String
        If is_zero_flag Then
            ' For zero flags, the zero_pallet_flag multitable entry supplies a setting name that
            ' replaces strLayout; an empty or DBNull result leaves strLayout unchanged.
            Dim vals As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_multitable_value)
            vals.AddValue("table_name", "zero_pallet_flag")
            vals.AddValue("field_name", "layout")
            vals.AddValue("full_table", False.ToString())
            vals.company_id = strCompany_id
            vals.company_key = strCompany_key
            Dim ret As FensavoReturnData = vals.Execute()
            Dim ds As DataSet = Nothing
            If ret.call_code = 0 Then
                ds = ret.GetReturnValue()

            End If
            ' The call_status table is dropped so that Tables(0) below is the result table.
            If ds IsNot Nothing AndAlso ds.Tables.Contains("call_status") Then
                ds.Tables.Remove("call_status")
            End If

            If IsValid(ds) Then
                Dim layout As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("res")), "", ds.Tables(0).Rows(0).Item("res"))

                If String.IsNullOrEmpty(layout) Then
                    logg("Could not find a zero flag layout, using standard. ")
                Else
                    logg("Found a zero flag layout, layout name: " & layout)
                    strLayout = layout
                End If

            End If


        End If

        ' The name cache is checked first; a cached entry holding empty XML falls through to a
        ' fresh server query.
        If Not String.IsNullOrEmpty(strLayout) Then

            If dictNameLayout.ContainsKey(strLayout) Then
                res = dictNameLayout.Item(strLayout)
                If Not String.IsNullOrEmpty(res) Then
                    Return res
                End If
            End If
            Dim vals As New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_settings)
            vals.AddValue("feature", "get_by_settings_name")
            vals.AddValue("report_name", "pallet_flag")
            vals.AddValue("setting_name", strLayout)

            vals.company_id = strCompany_id
            vals.company_key = strCompany_key
            Dim ret As FensavoReturnData = vals.Execute()
            Dim ds As DataSet = Nothing
            If ret.call_code = 0 Then
                ds = ret.GetReturnValue()
            End If

            If IsValid(ds) Then
                res = ds.Tables(0).Rows(0).Item("xml_data")
            End If

        End If

        ' Only non-empty XML is cached by name. Otherwise the record-number path runs: for
        ' example, type "label" with intLabel_layout 12 checks cache key 12 and, on a miss,
        ' fetches report settings record 12.
        If Not String.IsNullOrEmpty(res) Then
            If Not dictNameLayout.ContainsKey(strLayout) Then
                dictNameLayout.Add(strLayout, "")
            End If
            dictNameLayout(strLayout) = res
            Return res
        Else
            DownloadLayoutId()

            Dim map_id As Integer
            If strPallet_flag_type = "label" Then
                map_id = intLabel_layout
            Else
                map_id = intPallet_flag_layout
            End If

            ' A negative id, including -1 from a DBNull touch parameter, skips the lookup and
            ' returns res as found so far.
            If map_id >= 0 Then
                If dictRecordNoLayout.ContainsKey(map_id) Then
                    res = dictRecordNoLayout.Item(map_id)
                    If Not String.IsNullOrEmpty(res) Then
                        Return res
                    End If
                End If

                Dim dsReportSetting As DataSet = objws.fensavo_get_report_settings_by_record_no(strCompany_id, strCompany_key,
                                                                            map_id)

                If dsReportSetting IsNot Nothing AndAlso dsReportSetting.Tables.Count > 0 AndAlso dsReportSetting.Tables(0).Rows.Count > 0 Then
                    res = dsReportSetting.Tables(0).Rows(0).Item("xml_data")
                End If
                ' The fetched XML is cached even when empty; such an entry is fetched again next
                ' time, because the check above only returns non-empty values.
                If Not dictRecordNoLayout.ContainsKey(map_id) Then
                    dictRecordNoLayout.Add(map_id, "")
                End If
                dictRecordNoLayout(map_id) = res
            End If

            Return res
        End If

    End Function
    Private Sub DownloadLayoutId()
        Dim layout_id As Integer = -1
        If strPallet_flag_type = "label" Then
            layout_id = intLabel_layout
        Else
            layout_id = intPallet_flag_layout
        End If
        ' The machine's touch parameters are queried only while the id for the current flag type
        ' is negative. A successful query sets both ids at once, mapping DBNull to -1.
        If layout_id < 0 Then

            Dim vals As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_object_touch_parameters) With {
               .company_id = strCompany_id, .company_key = strCompany_key
           }
            vals.AddValue("machine_id", strMachine_id)

            Dim ret As FensavoReturnData = vals.Execute()
            If ret.call_code = 0 Then
                Dim ds As DataSet = ret.GetReturnValue()

                If IsValid(ds) Then
                    intPallet_flag_layout = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("layout")), -1, ds.Tables(0).Rows(0).Item("layout"))
                    intLabel_layout = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("label_layout")), -1, ds.Tables(0).Rows(0).Item("label_layout"))

                End If
            End If
        End If


    End Sub
    Public Overrides Function print() As Boolean
        Try
            If report IsNot Nothing Then
                logg("Trying to load record no [" & intRecord_no & "] in pallet_flag_sf249.vb, method print")

                Using pdfView As New PdfViewer
                logg("PDF viewer created")
                pdfView.MaxPrintingDpi = 300

                ' The PDF rendered by Prepare is read from the report's memory stream, so Prepare
                ' must have succeeded first.
                pdfView.LoadDocument(report.msMemory_stream)

                logg("memory stream loaded [" & intRecord_no & "]")
                Dim printerSettings As New PrinterSettings()
                printerSettings.PrinterName = strPrinter_name
                printerSettings.PrintToFile = False
                ' If the Copies setter rejects intNumber_of_copies, one copy is printed instead.
                Try
                    printerSettings.Copies = intNumber_of_copies
                Catch ee As Exception
                    printerSettings.Copies = 1
                End Try
                logg("printer settings created [" & intRecord_no & "]")
                Dim pdfPrinterSettings As New PdfPrinterSettings(printerSettings)
                logg("pdfPrinterSettings created [" & intRecord_no & "]")
                pdfPrinterSettings.PrintingDpi = 300
                pdfPrinterSettings.PageOrientation = PdfPrintPageOrientation.Auto
                pdfView.ShowPrintStatusDialog = False

                logg("Trying to print [" & intRecord_no & "]")
                pdfView.Print(pdfPrinterSettings)
                logg("Printed [" & intRecord_no & "] successfully.")
                End Using
                ' An existing test.pdf in this folder is renamed with a timestamp down to
                ' milliseconds, so each such file keeps a distinct name.
                If File.Exists("C:\Fensavo\utskrifter\test.pdf") Then
                    File.Move("C:\Fensavo\utskrifter\test.pdf", "C:\Fensavo\utskrifter\" & Now.ToString("yyyyMMddHHmmssfff") & ".pdf")
                End If
                Return True
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_Pallet_Flag - print, message: " & ex.Message)
            Try
                If ex.InnerException IsNot Nothing Then
                    logg("Exception in Print_Job_Pallet_Flag - print, inner exception message: " & ex.InnerException.Message)
                End If
            Catch ex1 As Exception

            End Try
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Parses the text again and loads the layout by record number directly, bypassing GetLayout
    ''' and its caches. Unlike Prepare, its override has no scrap quantity. Any exception returns
    ''' False.
    ''' </summary>
    Public Overrides Function ShouldRunReportNow() As Boolean

        Try
            ParsePrintText()
            Dim strLayout As String
            Dim strOverride As String
            ' With no record number from the print text, strLayout and strOverride reach the
            ' report as Nothing.
            If intPallet_flag_layout >= 0 Then
                Dim dsReportSetting As DataSet = objws.fensavo_get_report_settings_by_record_no(strCompany_id, strCompany_key,
                                                                            intPallet_flag_layout)

                If dsReportSetting IsNot Nothing AndAlso dsReportSetting.Tables.Count > 0 AndAlso dsReportSetting.Tables(0).Rows.Count > 0 Then
                    strLayout = dsReportSetting.Tables(0).Rows(0).Item("xml_data")

                    Dim dictPalletFlagdata As New Dictionary(Of String, String)
                    dictPalletFlagdata.Add("txtWork_order_no", strWork_order_no)
                    dictPalletFlagdata.Add("txtOp_no", strOp_number)
                    dictPalletFlagdata.Add("txtCard_no", strCard_no)
                    dictPalletFlagdata.Add("pallet_flag_history_record_no", CStr(intRecord_no))


                    strOverride = DictionaryToXml(dictPalletFlagdata)
                End If
            End If

            Dim pf_report As New clsReport_pallet_flag("pallet_flag", strLayout, True, "", "", True, strOverride, False, strCompany_id, strCompany_key, False, PalletFlagRow)
            Return pf_report.ShouldRunReportNow()

        Catch ex As Exception

        End Try

        Return False
    End Function
End Class
