' Prints a material receipt for one queued job. ParsePrintText splits the semicolon-separated
' print text into job values. Prepare picks a printer and an optional layout from SF259 multitable
' settings, then renders the report into memory with an XML override built from those values.
' print loads that rendered PDF into a viewer and sends it to the chosen printer. print does
' nothing unless Prepare has created the report, and CleanUp releases it afterwards.
Imports System.Drawing.Printing
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Public Class Print_Job_material_receipt
    Inherits Pallet_Flag_Print_Job
    Dim strPorder As String
    Dim bolPlanned_order As Boolean
    Dim report As clsReports
    ''' <summary>
    ''' Integer.MinValue means no layout is configured; Prepare only fetches stored report settings
    ''' when the value is zero or more.
    ''' </summary>
    Dim intMaterial_receipt_layout As Integer = Integer.MinValue
    Sub New(row As DataRow)
        MyBase.New(row)
    End Sub

    Public Overrides Function CleanUp() As Boolean
        If report IsNot Nothing Then
            report.CleanUp()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Expects at least six parts in this order: type, card, work order, machine, planned flag,
    ''' strPorder. Fewer parts throw an index error, which is logged and returns False.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            Dim arrPrint_text_components() As String = strPrint_text.Split(";")
            strPrint_type = arrPrint_text_components(0)
            strCard_no = arrPrint_text_components(1)
            strWork_order_no = arrPrint_text_components(2)
            strMachine_id = arrPrint_text_components(3)

            ' Visual Basic's implicit conversion turns the text into a Boolean, so "True" or "1"
            ' work; anything else throws and the parse fails.
            bolPlanned_order = arrPrint_text_components(4)
            strPorder = arrPrint_text_components(5)


            Return True
        Catch e As Exception
            logg("Exception in Print_job_material_reciept - parsePrintText, message: " & e.Message)
        End Try
        Return False
    End Function

    Public Overrides Function Prepare() As Boolean
        Try
            If Not ParsePrintText() Then
                Return False
            End If
            Try
                ' A machine-specific table such as SF259_M1 takes precedence. The generic SF259
                ' printer is used only when that lookup returns an empty string, and with neither
                ' the job is not prepared.
                Dim strPrinter_temp As String = get_multitable_value("SF259_" & strMachine_id, "printer")
                If strPrinter_temp = "" Then
                    strPrinter_temp = get_multitable_value("SF259", "printer")
                End If
                If strPrinter_temp <> "" Then
                    strPrinter_name = strPrinter_temp
                Else
                    logg("Print job material receipt, no printer selected, aborting print.")
                    Return False
                End If
            Catch ex As Exception
                logg("Exception occured in Print job material receipt, no printer selected, aborting print." & "Message: " & ex.Message)
                Return False
            End Try
            Try
                ' Here the machine id goes into the field name (layout_<machine>) rather than the
                ' table name, with plain layout as the fallback.
                Dim strTemp_layout As String = get_multitable_value("SF259", "layout_" & strMachine_id)
                If strTemp_layout = "" Then
                    strTemp_layout = get_multitable_value("SF259", "layout")
                End If
                If (strTemp_layout <> "") Then
                    ' Implicit string-to-Integer conversion: non-numeric text throws, and the
                    ' Catch below restores MinValue so the standard report is used.
                    intMaterial_receipt_layout = strTemp_layout
                Else
                    logg("Print job material receipt, no layout selected, using standard report.")
                End If
            Catch ex As Exception
                logg("Exception occured in Print job material receipt, no layout selected, using standard report. " & "Message: " & ex.Message)
                intMaterial_receipt_layout = Integer.MinValue
            End Try
            Dim strImage As String
            If (intMaterial_receipt_layout >= 0) Then
                Dim dsReportSetting As DataSet = objws.fensavo_get_report_settings_by_record_no(strCompany_id, strCompany_key,
                                                                            intMaterial_receipt_layout)

                ' The first returned row's xml_data becomes the layout text handed to the report.
                If dsReportSetting IsNot Nothing AndAlso dsReportSetting.Tables.Count > 0 AndAlso dsReportSetting.Tables(0).Rows.Count > 0 Then

                    strImage = dsReportSetting.Tables(0).Rows(0).Item("xml_data")

                End If


            End If
            ' The parsed values are stored under fixed keys and serialized by DictionaryToXml into
            ' the override string given to the report constructor.
            Dim dictData As New Dictionary(Of String, String)
            dictData.Add("txtP_order", strPorder)
            dictData.Add("txtCard_no", strCard_no)
            dictData.Add("txtWork_order", strWork_order_no)
            dictData.Add("cmbMachine_id", strMachine_id)
            dictData.Add("cbxPlanned_work_order", CStr(bolPlanned_order))


            Dim strOverride As String = DictionaryToXml(dictData)


            report = New clsReport_material_reciept("material_reciept", strImage, True, "", "", True, strOverride, False)


            ' CreateReport returns an empty string on success; any other text is treated as
            ' failure.
            Return report.CreateReport() = ""
        Catch ex As Exception
            logg("Exception in Print_job_material_reciept - Prepare, message: " & ex.Message)
        End Try
        Return False
    End Function
    Public Overrides Function print() As Boolean
        Try
            If report IsNot Nothing Then
                Using pdfView As New PdfViewer
                pdfView.MaxPrintingDpi = 300

                logg("Trying to load record no [" & intRecord_no & "] in Print_job_material_reciept.vb, method print")
                pdfView.LoadDocument(report.msMemory_stream)
                Dim printerSettings As New PrinterSettings()
                printerSettings.PrinterName = strPrinter_name
                printerSettings.PrintToFile = False
                ' If the Copies setter rejects intNumber_of_copies, one copy is printed instead.
                Try
                    printerSettings.Copies = intNumber_of_copies
                Catch ee As Exception
                    printerSettings.Copies = 1
                End Try
                Dim pdfPrinterSettings As New PdfPrinterSettings(printerSettings)
                pdfPrinterSettings.PrintingDpi = 300

                pdfPrinterSettings.PageOrientation = PdfPrintPageOrientation.Auto
                pdfView.ShowPrintStatusDialog = False

                logg("Trying to print [" & intRecord_no & "]")
                pdfView.Print(pdfPrinterSettings)
                logg("Printed [" & intRecord_no & "] successfully.")
                End Using
                Return True
            End If
        Catch ex As Exception
            logg("Exception in Print_job_material_reciept - print, message: " & ex.Message)
            ' Without an inner exception, reading its Message throws here, and the empty Catch
            ' keeps that inside the handler.
            Try
                logg("Exception in Print_job_material_reciept - print, inner exception message: " & ex.InnerException.Message)
            Catch e As Exception

            End Try

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Material receipts have no scheduling condition, so they are always ready to print.
    ''' </summary>
    Public Overrides Function ShouldRunReportNow() As Boolean
        Return True
    End Function

End Class
