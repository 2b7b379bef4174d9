' Builds a pallet flag report from a work-order row and a print-job text, renders it to an
' in-memory PDF, and sends that PDF to a named printer. Prepare first calls ParsePrintText to
' split the semicolon text into printer name, copy count and other fields. It then reads
' work-order columns, using "-" for database nulls, chooses a report layout and passes it to
' Create_PDF, which fills memStream. print only reads memStream, so Prepare must succeed before
' it; CleanUp releases the stream and deletes strFile_name. Each step logs its exceptions and
' returns False instead of throwing.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPdfViewer
Imports System.Drawing.Printing
Imports System.IO
Public Class Print_Job_Pyramid_Warehouse
Inherits dratenex.Pallet_Flag_Print_Job

    
    Private strPallet_flag_number As String
    Private strCustomer_name As String
    Private strProduct_description As String
    Private strProduct_description_2 As String
    Private strCustomer_part_no As String
    Private strPart_info_1 As String
    Private strCustomer_order_no As String
    Private strCompleted_week As String
    Private strTotal_amount As String
    Private strOperation_description As String
    Private strTransaction_time As String
    Private strRegistered_time As String
    Private strSignature As String
    Private strReported_amount As String
    Private strInfo_1 As String
    Private strGoods_marking As String
    Private strPart_no As String
        Private strOther_info_4 As String
    Private strOther_info_5 As String
    Private strOther_info_6 As String

    Private strOther_info_7 As String
    ''' <summary>
    ''' Work-order row given to the constructor; Prepare reads its columns by name, so a missing
    ''' column makes Prepare log and return False.
    ''' </summary>
    Private rowWork_order As DataRow
''' <summary>
''' Holds the exported PDF from Create_PDF until print reads it; CleanUp disposes it and sets it
''' back to Nothing.
''' </summary>
Private memStream As IO.MemoryStream

Public Sub New(ByVal row As DataRow, ByVal rowWork_order As DataRow)
    MyBase.New(row)
    Me.rowWork_order = rowWork_order
End Sub

''' <summary>
''' Returns True only when a PDF was produced; a job with no printer name or fewer than one copy is
''' rejected before any report is built.
''' </summary>
Overrides Function Prepare() As Boolean
    Try
        ParsePrintText()

        If String.IsNullOrEmpty(Me.strPrinter_name) Then
            Return False
        End If
        If Me.intNumber_of_copies < 1 Then
            Return False
        End If
        ' IIf evaluates both branches, so each column is read even when it is null; DBNull becomes
        ' "-" and any other value is converted to String on assignment.
        strCustomer_name = IIf(IsDBNull(rowWork_order("customer_name")), "-", rowWork_order("customer_name"))
        strCustomer_part_no = IIf(IsDBNull(rowWork_order("customer_part_no")), "-", rowWork_order("customer_part_no"))
        strCustomer_order_no = IIf(IsDBNull(rowWork_order("customer_order_no")), "-", rowWork_order("customer_order_no"))
        strOperation_description = IIf(IsDBNull(rowWork_order("op_description")), "-", rowWork_order("op_description"))
        strInfo_1 = IIf(IsDBNull(rowWork_order("other_info_1")), "-", rowWork_order("other_info_1"))
        strProduct_description = IIf(IsDBNull(rowWork_order("part_description")), "-", rowWork_order("part_description"))
        strGoods_marking = IIf(IsDBNull(rowWork_order("other_info_2")), "-", rowWork_order("other_info_2"))
        strTotal_amount = IIf(IsDBNull(rowWork_order("work_order_qty")), "-", rowWork_order("work_order_qty"))
        strCompleted_week = IIf(IsDBNull(rowWork_order("planned_end_week")), "-", rowWork_order("planned_end_week"))
        ' Reads the same other_info_4 column as strOther_info_4 below, so both fields hold the
        ' same value.
        strPart_info_1 = IIf(IsDBNull(rowWork_order("other_info_4")), "-", rowWork_order("other_info_4"))
        
        ' Date and time of day both come from dtPrint_date and go to the transaction and
        ' registered-time labels.
        strTransaction_time = dtPrint_date.ToString("yyyy-MM-dd")
        strRegistered_time = dtPrint_date.ToString("HH:mm:ss")
        strPart_no = IIf(IsDBNull(rowWork_order("part_no")), "-", rowWork_order("part_no"))
        strOther_info_4 = IIf(IsDBNull(rowWork_order("other_info_4")), "-", rowWork_order("other_info_4"))
        strOther_info_5 = IIf(IsDBNull(rowWork_order("other_info_5")), "-", rowWork_order("other_info_5"))
        strOther_info_6 = IIf(IsDBNull(rowWork_order("other_info_6")), "-", rowWork_order("other_info_6"))
        strOther_info_7 = IIf(IsDBNull(rowWork_order("other_info_7")), "-", rowWork_order("other_info_7"))

        Try
            ' Drops the first two characters, e.g. "2415" becomes "15"; a value shorter than two
            ' characters, such as "-", throws inside Substring and is left unchanged.
            strCompleted_week = strCompleted_week.Substring(2)
        Catch ex As Exception

        End Try
        ' For this company id a separate report is exported with no fields filled, and Prepare
        ' returns at this point.
        If strCompany_id = "5082" Then
            Dim rpt_wrong_flag = New fensavo_wrong_pallet_flag()
            Return Create_PDF(rpt_wrong_flag)
        End If
        Dim report As fensavo_pallet_flag_warehouse = New fensavo_pallet_flag_warehouse()
            report.lblCustomer_name.Text = strCustomer_name
            report.lblCustomer_order_nr.Text = strCustomer_order_no
            report.lblPart_no.Text = strPart_no
            report.lblPart_description.Text = strProduct_description
            report.lblDescription_2.Text = strProduct_description
            report.lblGoods_mark.Text = strGoods_marking
            ' Falls back to other_info_4 when other_info_1 was null (stored as "-") or empty.
            If String.IsNullOrEmpty(strInfo_1) Or strInfo_1 = "-" Then
                report.lblInfo_1.Text = strOther_info_4
            Else
                report.lblInfo_1.Text = strInfo_1
            End If
            report.lblOperation_description.Text = strOperation_description
            report.lblCustomer_part_no.Text = strCustomer_part_no
            report.lblRegistered_time.Text = strRegistered_time
            report.lblReported_amount.Text = dblGood_qty.ToString()
            report.lblTo_nr.Text = strWork_order_no
            report.lblTotal_amount_to.Text = strTotal_amount
            report.lblTransaction_time.Text = strTransaction_time
            report.lblWeek_done.Text = strCompleted_week
            report.lblReport_signature.Text = strEmployee


            ' reportNow starts as the default report; the NEW branch below replaces it, while the
            ' other branch keeps it and embeds a subreport.
            Dim reportNow As XtraReport = report

            ' Only this exact, case-sensitive customer name reads the two multitable settings that
            ' can change the layout.
            If strCustomer_name = "Zaldanor Inredningar AB" Then
                Dim strStyle_bedding As String = ""
                Dim bolPallet_flag_laserstans_new As Boolean = False
                Try
                    ' The setting is trimmed and upper-cased, so " new " counts as NEW; a failed
                    ' lookup counts as not NEW.
                    bolPallet_flag_laserstans_new = IIf(UCase(Trim(get_multitable_value("pallet_flag_laserstans", "zaldanor_inredning"))) = "NEW", True, False)
                Catch ex As Exception
                    bolPallet_flag_laserstans_new = False
                End Try
                Try
                    ' A failed lookup leaves an empty string, which is not "true", so the extra
                    ' layout is skipped.
                    strStyle_bedding = get_multitable_value("pallet_flag_pyramid", "zaldanor_inredning")
                Catch ex As Exception
                    strStyle_bedding = ""
                End Try
                If strStyle_bedding.ToLower = "true" Then
                    Dim xrSubBand As New DevExpress.XtraReports.UI.XRSubreport
                    ' With NEW, the _hi report replaces the default one completely and also shows
                    ' the work order, part information and footer.
                    If bolPallet_flag_laserstans_new Then
                        Dim rpt_hi As New fensavo_pallet_flag_warehouse_hi
                        ' Joins other_info_5 and other_info_6 with a hyphen, e.g. "A" and "12"
                        ' give "A-12"; if both were null the text is "---".
                        rpt_hi.XrHeader_barcode.Text = strOther_info_5 + "-" + strOther_info_6
                        rpt_hi.XrHeader_barcode_text.Text = strOther_info_5 + "-" + strOther_info_6

                        rpt_hi.XrLabel_on_location.Text = strOther_info_7
                        rpt_hi.XrLabelOther_info1.Text = strCustomer_part_no
                        rpt_hi.XrOther_info1_barcode.Text = strCustomer_part_no
                        rpt_hi.XrLabel_part_description.Text = strProduct_description
                        rpt_hi.XrLabelReported_amount.Text = dblGood_qty.ToString
                        rpt_hi.XrLabelGoods_mark.Text = strGoods_marking
                        rpt_hi.lblWork_order.Text = strWork_order_no
                        rpt_hi.lblPart_information.Text = strPart_info_1
                        rpt_hi.lblPart_information.Visible = True
                        rpt_hi.ReportFooter.Visible = True
                        reportNow = rpt_hi

                    Else
                        ' Otherwise the _hi report is added as a subreport inside SubBand1 of the
                        ' default report, so both print in one document.
                        Dim rpt_hi As New fensavo_pallet_flag_warehouse_hi
                        rpt_hi.XrHeader_barcode.Text = strOther_info_5 + "-" + strOther_info_6
                        rpt_hi.XrHeader_barcode_text.Text = strOther_info_5 + "-" + strOther_info_6

                        rpt_hi.XrLabel_on_location.Text = strOther_info_7
                        rpt_hi.XrLabelOther_info1.Text = strCustomer_part_no
                        rpt_hi.XrOther_info1_barcode.Text = strCustomer_part_no
                        rpt_hi.XrLabel_part_description.Text = strProduct_description
                        rpt_hi.XrLabelReported_amount.Text = dblGood_qty.ToString
                        rpt_hi.XrLabelGoods_mark.Text = strGoods_marking
                        xrSubBand.ReportSource = rpt_hi
                        report.SubBand1.Controls.Add(xrSubBand)
                    End If
                End If
            End If

            Return Create_PDF(reportNow)
    Catch ex As Exception
        logg("Exception in Print_Job_Pyramid_Warehouse - Prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
End Function
''' <summary>
''' Renders the report and exports it as PDF into a new memStream, and always disposes the report;
''' it returns True only when the export finished.
''' </summary>
Private Function Create_PDF(ByVal report As XtraReport) As Boolean
    Try
        report.CreateDocument()
        memStream = New System.IO.MemoryStream()
        report.ExportToPdf(memStream)

        ' Rewinds so PdfViewer.LoadDocument in print reads the PDF from its first byte.
        memStream.Position = 0
        report.Dispose()
        Return True
    Catch ex As Exception
        logg("Exception in Print_Job_Pyramid_Warehouse - Create_PDF, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    Finally
        ' Runs on both success and failure, so the report is released even when rendering or
        ' export throws.
        If Not report Is Nothing Then
            report.Dispose()
            report = Nothing
        End If
    End Try
    Return False
End Function

''' <summary>
''' Expects at least six semicolon-separated fields in this order: print type, machine id, printer
''' name, copies, pallet flag number, signature. For example "T;M1;PR1;2;F9;S" gives printer PR1 and
''' 2 copies. Fewer fields throw an index error, which is logged; the method then returns False with
''' the fields before it already set.
''' </summary>
Overrides Function ParsePrintText() As Boolean
    Try
        Dim arrStrPrint_text As String() = strPrint_text.Split(";")
        strPrint_type = arrStrPrint_text(0)
        strMachine_id = arrStrPrint_text(1)
        strPrinter_name = arrStrPrint_text(2)
        ' A non-numeric copy count becomes 0, which Prepare then rejects.
        If Integer.TryParse(arrStrPrint_text(3), intNumber_of_copies) = False Then intNumber_of_copies = 0
        strPallet_flag_number = arrStrPrint_text(4)
        strSignature = arrStrPrint_text(5)

        Return True
    Catch ex As Exception
        logg("Exception in Print_Job_Pyramid_Warehouse - ParsePrintText, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
End Function
''' <summary>
''' Each step checks first, so calling it again or before Prepare does not fail on a missing file or
''' stream.
''' </summary>
Overrides Function CleanUp() As Boolean
    Try
        If Not String.IsNullOrEmpty(strFile_name) Then
            If My.Computer.FileSystem.FileExists(strFile_name) Then
                My.Computer.FileSystem.DeleteFile(strFile_name)
            End If
        End If
        If Not memStream Is Nothing Then
            memStream.Dispose()
            memStream = Nothing
        End If
        Return True
    Catch ex As Exception
        logg("Exception in Print_Job_Pyramid_Warehouse - CleanUp, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
End Function

Overrides Function print() As Boolean
    Try
        ' Refuses to print when Prepare produced no PDF or the PDF is empty.
        If memStream Is Nothing OrElse memStream.Length = 0 Then
            logg("Failed to print. Memorystream is empty.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End If
        Using oPdfViewer As DevExpress.XtraPdfViewer.PdfViewer = New PdfViewer
        ' Caps rendering at 300 dpi, the same value set on the print settings below.
        oPdfViewer.MaxPrintingDpi = 300
        oPdfViewer.LoadDocument(memStream)
        Dim pd As PrinterSettings = New PrinterSettings
        pd.PrinterName = strPrinter_name
        pd.PrintToFile = False
        Try
            ' Converting to Short throws for counts above 32767, e.g. 40000, and in that case one
            ' copy is printed.
            pd.Copies = CType(intNumber_of_copies, Short)
        Catch ex As Exception
            pd.Copies = 1
        End Try

        ' Wraps the standard PrinterSettings so the DevExpress print uses the chosen printer name
        ' and copy count.
        Dim ppsPrint = New DevExpress.Pdf.PdfPrinterSettings(pd)
        ppsPrint.PrintingDpi = 300
        ppsPrint.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
        ' Hides the status dialog so printing runs with no user interaction.
        oPdfViewer.ShowPrintStatusDialog = False
        oPdfViewer.Print(ppsPrint)
        oPdfViewer.Dispose()
        End Using
        Return True
    Catch ex As Exception
        logg("Exception in Print_Job - print, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Return False
End Function

End Class
