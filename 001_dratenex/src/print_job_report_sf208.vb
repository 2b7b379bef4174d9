''' <summary>
''' Prints an operation card analysis report as a pallet flag print job. ParsePrintText reads the
''' work order, operation number and printer from the job text. Prepare builds a small XML request
''' from these and creates the report. print loads the report's memory stream into a PDF viewer and
''' sends it to the named printer, and CleanUp releases the report afterward.
''' </summary>
Public Class Print_Job_Report_sf208
    Inherits Pallet_Flag_Print_Job

    Dim work_order As String
    Dim op_no As String

    Dim report As clsReports

    Public Sub New(row As DataRow)
        MyBase.New(row)
    End Sub

    Public Overrides Function ParsePrintText() As Boolean
        Try
            ' Only the first four ';'-separated fields are read: print type, work order, operation
            ' number and printer. Fewer than four fields throws, and the method returns False.
            Dim arrPrint_parts As String() = Me.strPrint_text.Split(";")
            Me.strPrint_type = arrPrint_parts(0)
            work_order = arrPrint_parts(1)
            op_no = arrPrint_parts(2)
            Me.strPrinter_name = arrPrint_parts(3)

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_report_sf208 - parsePrintText, message: " & ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function Prepare() As Boolean
        Dim returnValue As Boolean = False
        Try
            ' After a failed parse no report is built and Prepare returns False. Fields left
            ' Nothing compare equal to "", so they also stop the report from being built.
            Dim parsed As Boolean = ParsePrintText()

            If parsed And work_order <> "" And op_no <> "" Then
                ' CreateReport runs here, so the report's memory stream is ready before print
                ' loads it.
                report = New clsReport_operation_card("op_card_analysis", generate_report_op_card_analysis_xml(work_order, op_no), True, "", "", False, "", False)
                report.CreateReport()
                If report IsNot Nothing Then
                    returnValue = True
                End If
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_report_sf208 - Prepare, message: " & ex.Message)
        End Try

        Return returnValue
    End Function

    Private Function generate_report_op_card_analysis_xml(work_order As String, op_number As String) As String

        Try
            Dim dict As New Dictionary(Of String, String)

            ' For work order 1234 and operation 10 this gives "<Root>
            ' <txtWork_order_no>1234</txtWork_order_no> <txtOp_number>10</txtOp_number> </Root>".
            Dim This_xml As String = "<Root>" _
            & " <txtWork_order_no>" & work_order & "</txtWork_order_no>" _
            & " <txtOp_number>" & op_number & "</txtOp_number>" _
            & " </Root>"
            Return This_xml.ToString

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return Nothing
    End Function

    Public Overrides Function CleanUp() As Boolean
        ' The report is cleaned up only when Prepare created one, and CleanUp always returns True.
        If report IsNot Nothing Then
            report.CleanUp()
        End If
        Return True
    End Function

    Public Overrides Function print() As Boolean
        Try
            If report IsNot Nothing Then
                ' The viewer is disposed at End Using, after Print has returned, so the loaded
                ' document stays available for the whole print.
                Using prv As New DevExpress.XtraPdfViewer.PdfViewer
                prv.MaxPrintingDpi = 300
                logg("Trying to load record no [" & intRecord_no & "] in Print_job_report_sf208.vb, method print")
                prv.LoadDocument(report.msMemory_stream)
                Dim prs As New System.Drawing.Printing.PrinterSettings

                prs.PrinterName = strPrinter_name
                prs.PrintToFile = False
                Try
                    ' Copies is a Short. If the job's copy count cannot be assigned, the catch
                    ' prints a single copy instead.
                    prs.Copies = intNumber_of_copies
                Catch ex As Exception
                    prs.Copies = 1
                End Try

                'Just pass the extended printer settings, so we can change DPI, Orientation etc.
                Dim pdfPrinterSettings As New DevExpress.Pdf.PdfPrinterSettings(prs) With {
                    .PrintingDpi = 300,
                    .PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
                }

                prv.ShowPrintStatusDialog = False

                logg("Trying to print [" & intRecord_no & "]")
                prv.Print(pdfPrinterSettings)
                logg("Printed [" & intRecord_no & "] successfully.")
                End Using
                ' Without a prepared report nothing is printed, and the method falls through to
                ' return False.
                Return True
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_Report_sf208 - print, message: " & ex.Message)
            ' Logging the inner exception has its own Try, so a failure there cannot escape print.
            Try
                If ex.InnerException IsNot Nothing Then
                    logg("Exception in Print_Job_Report_sf208 - print, inner exception message: " & ex.InnerException.Message)
                End If
            Catch ex2 As Exception

            End Try
        End Try
        Return False
    End Function
End Class
