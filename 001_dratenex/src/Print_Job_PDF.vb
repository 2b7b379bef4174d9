''' <summary>
''' Handles PDF print jobs for the sf106_label and sf107_pdf document types. Prepare parses the
''' semicolon-separated print_text into print type, file name, printer and copy count. It accepts
''' the job only when the file name ends in .pdf and the document type is one of those two. CleanUp
''' has nothing to release and returns True.
''' </summary>
Public Class Print_Job_PDF
    Inherits Pallet_Flag_Print_Job
    Public Sub New(row As DataRow)
        MyBase.New(row)
    End Sub
    Public Function isPdf() As Boolean
        Try
            If strFile_name.ToLower.EndsWith(".pdf") Then Return True
        Catch ex As Exception
            logg("Exception in Print_Job - isPDf, message: " & ex.Message)
        End Try
        Return False
    End Function
    Public Function isPrintable() As Boolean
        Try
            If strDocument_type.ToLower = "SF106_label".ToLower Then Return True
            If strDocument_type.ToLower = "SF107_PDF".ToLower Then Return True
        Catch ex As Exception
            logg("Exception in Print_Job - isPrintable, message: " & ex.Message)
        End Try
        Return False
    End Function
    Public Overrides Function ToString() As String
        Return "Print job: record_no = " & intRecord_no.ToString() & _
                        "company_id = " & strCompany_id & _
                        "print_text = " & strPrint_text & _
                        "print_date = " & dtPrint_date.ToString() & _
                        "work_order_no = " & strWork_order_no & _
                        "status = " & strStatus & _
                        "print_status = " & strPrint_status & _
                        "document_type = " & strDocument_type & _
                        "card_no = " & strCard_no & _
                        "good_qty = " & dblGood_qty & _
                        "print_type = " & strPrint_type & _
                        "file_name = " & strFile_name & _
                        "printer_name = " & strPrinter_name & _
                        "number_of_copies = " & intNumber_of_copies
    End Function
    ''' <summary>
    ''' Fields are read by position, so "pdf;report.pdf;printer1;2" sets type pdf, file report.pdf,
    ''' printer printer1 and 2 copies. A non-numeric count becomes 0. Fewer than four fields throws,
    ''' which is logged, and the method returns False.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            Dim strs() As String = strPrint_text.Split(";")
            strPrint_type = strs(0)
            strFile_name = strs(1)
            strPrinter_name = strs(2)
            If Not Int32.TryParse(strs(3), intNumber_of_copies) Then
                intNumber_of_copies = 0
            End If
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_PDF - parsePrintText, message: " & ex.Message)
        End Try
        Return False
    End Function
    Public Overrides Function Prepare() As Boolean
        ParsePrintText()
        ' Prepare does not check the result of ParsePrintText. And evaluates both checks, and each
        ' check returns False on any exception.
        Return isPdf() And isPrintable()
    End Function
    Public Overrides Function CleanUp() As Boolean
        Return True
    End Function
End Class
