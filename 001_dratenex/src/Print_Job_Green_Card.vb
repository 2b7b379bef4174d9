' Builds a green-card report for a started order from data returned by objws, renders it to an
' in-memory PDF and prints that PDF on a named printer. Prepare calls ParsePrintText to split
' strPrint_text into fields and checks them. It then looks up the current operation, the order
' text, the following operations with their texts, and the materials, and fills a DevExpress
' report with subreports for each. Create_PDF exports the report into memStream, which print loads
' into a PdfViewer. Prepare must succeed before print, because print rejects a missing or empty
' stream; CleanUp releases the stream afterwards.
Imports System.IO
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer

Public Class Print_Job_Green_Card
    Inherits Pallet_Flag_Print_Job

    ''' <summary>
    ''' Third field of the print text; the current operation is looked up by this value, and Prepare
    ''' stops if it is empty.
    ''' </summary>
    Private strCard_no_started_order As String
    Private strCard_total As String
    Private strGreen_card_no As String
    ''' <summary>
    ''' PDF bytes written by Create_PDF and read by print; CleanUp disposes it.
    ''' </summary>
    Private memStream As MemoryStream
    Private dsCurrent_operation As DataSet
    Private dsNext_operations As DataSet
    ''' <summary>
    ''' Reused: first holds the current operation's text, then is reset and refilled for each
    ''' following operation.
    ''' </summary>
    Private dsOperation_text As DataSet
    Private dsMaterials As DataSet
    Private dsToo_fritext As DataSet

    Sub New(row As DataRow)
        MyBase.New(row)

    End Sub

    ''' <summary>
    ''' Returns True even when there is no stream, and clears the field, so calling it again does
    ''' nothing.
    ''' </summary>
    Public Overrides Function CleanUp() As Boolean
        Try
            If memStream IsNot Nothing Then
                memStream.Dispose()
                memStream = Nothing
            End If

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_Green_Card - CleanUp, message: " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Fields are positional: type;machine;card;printer;total;green card no. For example,
    ''' "G;M7;4411;P2;50;9" gives card 4411, printer P2, counter 50 and green card 9. With fewer
    ''' than six fields the index throws, the exception is caught and False is returned; extra
    ''' fields are ignored. The copy count is always 1.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            Dim arrSplit() As String = strPrint_text.Split(";"c)
            strPrint_type = arrSplit(0)
            strMachine_id = arrSplit(1)
            strCard_no_started_order = arrSplit(2)
            strPrinter_name = arrSplit(3)
            strCard_total = arrSplit(4)
            strGreen_card_no = arrSplit(5)
            intNumber_of_copies = 1

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_Green_Card - ParsePrintText, message: " & ex.Message)
        End Try
        Return False
    End Function
    Public Overrides Function Prepare() As Boolean

        Try

            ' The result is not checked here. When parsing throws before the printer or card field
            ' is assigned, that field stays unset and the checks below reject the job.
            ParsePrintText()

            If String.IsNullOrEmpty(strPrinter_name) Then
                logg("Print_Job_Green_Card - Prepare, Printer name is empty.")
                Return False
            End If

            If intNumber_of_copies < 1 Then
                logg("Print_Job_Green_Card - Prepare, Number of copies < 1.")
                Return False
            End If

            If String.IsNullOrEmpty(strCard_no_started_order) Then
                logg("Print_Job_Green_Card - Prepare, Card no started order is empty.")
                Return False
            End If

            dsCurrent_operation = objws.fensavo_get_erp_operation_from_card_no(strCompany_id, strCompany_key, strCard_no_started_order)
            If Not ds_is_valid(dsCurrent_operation) Then
                logg("Print_Job_Green_Card - Prepare, Current operation is not valid. objWs.fensavo_get_erp_operation_from_card_no(" & strCompany_id & ", " & "***" & ", " & strCard_no_started_order & ")")
                Return False
            End If

            ' Only the first row of the current-operation table is read. DBNull columns become ""
            ' or -1, and later steps test for those values to skip lookups or hide sections.
            Dim strProduction_order As String = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("toh_ordernr")), "", dsCurrent_operation.Tables(0).Rows(0)("toh_ordernr"))
            Dim intOP_current_op As Integer = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("too_op")), -1, dsCurrent_operation.Tables(0).Rows(0)("too_op"))

            Dim strWarehouse As String = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("lpplats")), "", dsCurrent_operation.Tables(0).Rows(0)("lpplats"))

            ' Returns without logging when the row has no order number.
            If String.IsNullOrEmpty(strProduction_order) Then
                Return False
            End If

            Dim intTNR_too As Integer = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("toh_tn_nr")), -1, dsCurrent_operation.Tables(0).Rows(0)("toh_tn_nr"))

            ' Without a text number, dsToo_fritext stays Nothing and the order-text subreport is
            ' hidden further down.
            If intTNR_too <> -1 Then
                dsToo_fritext = objws.fensavo_get_erp_text(strCompany_id, strCompany_key, intTNR_too)
            End If

            ' The following operations are fetched only when both the order number and the current
            ' operation number are known.
            If intOP_current_op <> -1 Then
                dsNext_operations = objws.fensavo_get_erp_next_operations(strCompany_id, strCompany_key, strProduction_order, intOP_current_op)
            End If

            Dim strPart_no As String = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("art_artnr")), "", dsCurrent_operation.Tables(0).Rows(0)("art_artnr"))
            Dim strPart_description As String = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("art_ben")), "", dsCurrent_operation.Tables(0).Rows(0)("art_ben"))
            Dim strPart_revision As String = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("art_rev")), "", dsCurrent_operation.Tables(0).Rows(0)("art_rev"))
            Dim strOperation_description As String = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("too_ben")), "", dsCurrent_operation.Tables(0).Rows(0)("too_ben"))

            Dim dblPlanned_amount As Double = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("toh_antal")), 0, dsCurrent_operation.Tables(0).Rows(0)("toh_antal"))
            Dim intTNR_too_fritext As Integer = IIf(IsDBNull(dsCurrent_operation.Tables(0).Rows(0)("too_fritextnr")), -1, dsCurrent_operation.Tables(0).Rows(0)("too_fritextnr"))

            Dim report As New fensavo_green_card_report

            report.XrLabel_part_no.Text = strPart_no
            report.XrTableCell_detail_green_card_no.Text = strGreen_card_no
            report.XrTableCell_detail_production_order.Text = strProduction_order
            report.XrTableCell_detail_part_description.Text = strPart_description
            report.XrTableCell_detail_revision.Text = strPart_revision
            report.XrLabel_header_machine_id.Text = strMachine_id
            ' One decimal with group separators, so 1200 becomes "1,200.0" under an en-US culture;
            ' the output depends on the current culture.
            report.XrTableCell_detail_planned_amount.Text = dblPlanned_amount.ToString("n1")
            report.XrLabel_create_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
            ' The counter cell shows the fifth print-text field exactly as received.
            report.XrTableCell_detail_counter_value.Text = strCard_total

            If ds_is_valid(dsToo_fritext) Then
                Dim subreport_tillverkningsordertext As New fensavo_erp_text_report
                subreport_tillverkningsordertext.XrTableCell_label.Text = "Tillverkningsordertext:"
                subreport_tillverkningsordertext.DataSource = dsToo_fritext
                report.XrSubreport_t_order_text.ReportSource = subreport_tillverkningsordertext
            Else
                report.XrSubreport_t_order_text.Visible = False
            End If

            Dim subreport_OP_section As New fensavo_operation_sub_report

            subreport_OP_section.XrTableCell_detail_op_description.Text = strOperation_description
            subreport_OP_section.XrTableCell_detail_opnr.Text = intOP_current_op
            subreport_OP_section.XrTableCell_detail_card_no.Text = strCard_no_started_order

            If intTNR_too_fritext <> -1 Then
                dsOperation_text = objws.fensavo_get_erp_text(strCompany_id, strCompany_key, intTNR_too_fritext)
            End If

            ' When the current operation has no text, the detail band is hidden, so only the
            ' operation number, description and card number print.
            If ds_is_valid(dsOperation_text) Then
                subreport_OP_section.DataSource = dsOperation_text
            Else
                subreport_OP_section.Detail.Visible = False
            End If
            report.XrSubreport_op_section.ReportSource = subreport_OP_section

            If ds_is_valid(dsNext_operations) Then

                ' Subreports for the following operations are stacked from the bottom of XrTable3,
                ' each below the previous one. If BottomF is 120 and each height is 25, the tops
                ' are 120, 145 and 170. Positions are kept as whole numbers.
                Dim intTop As Integer = CInt(report.XrTable3.BottomF)

                For Each row As DataRow In dsNext_operations.Tables(0).Rows

                    Dim strOP_description As String = IIf(IsDBNull(row("too_ben")), "", row("too_ben"))
                    Dim intOp_nr As Integer = IIf(IsDBNull(row("too_op")), -1, row("too_op"))
                    Dim intPgrupp As Integer = IIf(IsDBNull(row("pg_nr")), -1, row("pg_nr"))
                    Dim intTNR_fritext As Integer = IIf(IsDBNull(row("too_fritextnr")), -1, row("too_fritextnr"))
                    Dim strCard_no_op As String = IIf(IsDBNull(row("too_rappnr")), "", row("too_rappnr"))

                    ' Cleared so that one row's text is never shown for a later row that has none.
                    dsOperation_text = Nothing

                    ' Rows without an operation number produce no subreport.
                    If intOp_nr <> -1 Then
                        Dim sr_next_op As New fensavo_next_operation_sub_report

                        sr_next_op.XrTableCell_detail_next_operation_no.Text = intOp_nr
                        sr_next_op.XrTableCell_detail_operation_description.Text = strOP_description
                        ' The group cell is blank when pg_nr is missing.
                        sr_next_op.XrTableCell_detail_p_group.Text = IIf(intPgrupp <> -1, intPgrupp, "")
                        sr_next_op.XrTableCell_detail_card_no.Text = strCard_no_op

                        If intTNR_fritext <> -1 Then
                            ' A separate text lookup is made for each following operation that has
                            ' a text number; an empty result hides that subreport's detail band.
                            dsOperation_text = objws.fensavo_get_erp_text(strCompany_id, strCompany_key, intTNR_fritext)
                            If ds_is_valid(dsOperation_text) Then
                                sr_next_op.DataSource = dsOperation_text
                            Else
                                sr_next_op.Detail.Visible = False
                            End If
                        End If

                        Dim sr_next_operations As New DevExpress.XtraReports.UI.XRSubreport
                        sr_next_operations.ReportSource = sr_next_op

                        sr_next_operations.TopF = intTop
                        intTop += sr_next_operations.HeightF
                        report.SubBand1.Controls.Add(sr_next_operations)

                    End If

                Next
            Else
                ' With no following operations the whole band is hidden, so no empty section
                ' prints.
                report.SubBand1.Visible = False
            End If

            If Not String.IsNullOrEmpty(strWarehouse) Then
                report.XrTableCell_header_warehouse.Text = strWarehouse
            Else
                ' The warehouse band appears only when the current operation has a location.
                report.SubBand2.Visible = False
            End If

            ' Materials are looked up by production order rather than by card, and their band is
            ' hidden when none are returned.
            dsMaterials = objws.fensavo_get_erp_material_for_t_order_16_1_121(strCompany_id, strCompany_key, strProduction_order)
            If ds_is_valid(dsMaterials) Then

                Dim sr_Material As New DevExpress.XtraReports.UI.XRSubreport
                Dim sub_material As New fensavo_material_sub_report2

                sub_material.DataSource = dsMaterials
                sr_Material.ReportSource = sub_material
                report.SubBand3.Controls.Add(sr_Material)
            Else
                report.SubBand3.Visible = False
            End If

            ' The outcome of Prepare is the outcome of rendering the PDF.
            Return Create_PDF(report)

        Catch ex As Exception
            logg("Exception in Print_Job_Green_Card - Prepare, message: " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lays out the report pages, exports them as PDF into a new stream, and rewinds the stream so
    ''' print reads it from the start. The report is released on success and, through Finally, on
    ''' failure too. It returns False only when layout or export throws.
    ''' </summary>
    Private Function Create_PDF(report As DevExpress.XtraReports.UI.XtraReport) As Boolean

        Try
            report.CreateDocument()

            memStream = New MemoryStream
            report.ExportToPdf(memStream)

            ' Export leaves the position at the end of the data; without the rewind the viewer
            ' would find nothing to load.
            memStream.Position = 0

            report.Dispose()

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_Pyramid_Warehouse - Create_PDF, message: " & ex.Message)
        Finally
            If report IsNot Nothing Then
                report.Dispose()
                report = Nothing
            End If
        End Try

        Return False
    End Function
    Public Overrides Function print() As Boolean
        Try

            ' A missing or empty stream means Prepare did not produce a PDF.
            If memStream Is Nothing OrElse memStream.Length = 0 Then
                logg("Failed to print. Memorystream is empty.")
                Return False
            End If

            ' Using releases the viewer once printing finishes, and also when an exception leaves
            ' the block.
            Using pdfViewer As New PdfViewer()
            ' Both the viewer's cap and the print setting are 300 dpi, so pages are rasterised at
            ' that resolution.
            pdfViewer.MaxPrintingDpi = 300
            pdfViewer.LoadDocument(memStream)

            Dim apCustom As PrinterSettings = New PrinterSettings()
            apCustom.PrinterName = strPrinter_name
            apCustom.PrintToFile = False

            Try
                ' A count too large for a Short throws in CShort and falls back to one copy.
                apCustom.Copies = CShort(intNumber_of_copies)
            Catch ex As Exception
                apCustom.Copies = 1
            End Try

            Dim pdfS = New PdfPrinterSettings(apCustom)
            pdfS.PrintingDpi = 300
            ' Auto lets each page's own shape decide portrait or landscape.
            pdfS.PageOrientation = PdfPrintPageOrientation.Auto

            ' No print status dialog is shown, so printing runs without a visible window.
            pdfViewer.ShowPrintStatusDialog = False
            pdfViewer.Print(pdfS)

            End Using

            Return True

        Catch ex As Exception
            logg("Exception in Print_Job - print, message: " & ex.Message)
        End Try
        Return False
    End Function
End Class
