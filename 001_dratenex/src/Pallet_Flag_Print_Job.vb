''' <summary>
''' Turns one pallet-flag database row into a print job and sends a PDF file to a printer. The
''' constructor copies the row's columns into public fields, uses a default for any column that is
''' missing or won't convert, and keeps the row itself. Subclasses supply Prepare, CleanUp and
''' ParsePrintText. The print method loads the file named by strFile_name, which the constructor
''' does not set, so it must be filled before printing. Two jobs are equal when their record numbers
''' match.
''' </summary>
Public MustInherit Class Pallet_Flag_Print_Job

    Public strFile_name As String
    Public strPrinter_name As String
    Public intNumber_of_copies As Integer
    Public strPrint_status As String

    ' new additions
    Public intRecord_no As Integer
    Public strCompany_id As String
    Public strCompany_key As String
    Public strWork_order_no As String
    Public strOp_number As String
    Public strCard_no As String
    Public dblGood_qty As Double
    Public dblOriginal_qty As Double
    Public strMachine_id As String
    Public strRow_printer As String
    Public strPrint_text As String
    Public strStatus As String
    Public strDocument_type As String
    Public dtPrint_date As DateTime
    Public strEmployee As String
    Public strPrint_type As String

    ' pallet addiitons
    Public intPallet_no As Integer
    Public strPrint_note As String
    Public strPallet_other_info_1 As String
    Public strPallet_other_info_2 As String
    Public strPallet_other_info_3 As String
    Public strPallet_other_info_4 As String
    Public strPallet_other_info_5 As String
    Public strPallet_other_info_6 As String
    Public strPallet_other_info_7 As String
    Public strPallet_other_info_8 As String
    Public strPallet_other_info_9 As String
    Public strPallet_other_info_10 As String
    Public strLayout As String
    Public strPallet_flag_type As String
    Public PalletFlagRow As DataRow

    Sub New(row As DataRow)
        ' common 
        intRecord_no = row("record_no")
        strCompany_id = row("company_id")
        Try
            strPrint_text = row("print_text")
        Catch ex As Exception
            strPrint_text = ""
        End Try
        Try
            ' A missing or DBNull date falls back to the current time rather than DateTime's zero
            ' value.
            dtPrint_date = row("date")
        Catch ex As Exception
            dtPrint_date = Now()
        End Try
        Try
            strWork_order_no = row("work_order_no")
        Catch ex As Exception
            strWork_order_no = ""
        End Try
        Try
            strOp_number = row("op_number")
        Catch ex As Exception
            strOp_number = ""
        End Try
        Try
            strStatus = row("status")
        Catch ex As Exception
            strStatus = ""
        End Try
        Try
            strPrint_status = row("print_status")
        Catch ex As Exception
            strPrint_status = ""
        End Try
        Try
            strDocument_type = row("document_type")
        Catch ex As Exception
            strDocument_type = ""
        End Try
        Try
            strCard_no = row("card_no")
        Catch ex As Exception
            strCard_no = ""
        End Try
        Try
            dblGood_qty = row("good_qty")
        Catch ex As Exception
            dblGood_qty = 0
        End Try
        Try
            ' The default is the good quantity read just above, so this Try must stay after the
            ' good_qty block; with good_qty 12 and no original_qty column, both end up 12.
            dblOriginal_qty = row("original_qty")
        Catch ex As Exception
            dblOriginal_qty = dblGood_qty
        End Try
        Try
            strMachine_id = row("machine_id")
        Catch ex As Exception
            strMachine_id = ""
        End Try
        Try
            strEmployee = row("employee")
        Catch ex As Exception
            strEmployee = ""
        End Try
        Try
            ' A missing print_copies column means one copy.
            intNumber_of_copies = row("print_copies")
        Catch ex As Exception
            intNumber_of_copies = 1
        End Try

        Try
            ' -1 marks "no pallet number", kept apart from a real pallet 0.
            intPallet_no = row("pallet_no")
        Catch ex As Exception
            intPallet_no = -1
        End Try
        Try
            ' IIf evaluates both branches, so row("pallet_other_info_1") is read even when it is
            ' DBNull; a missing column throws inside the Try and the field becomes "".
            strPallet_other_info_1 = IIf(IsDBNull(row("pallet_other_info_1")) = True, "", row("pallet_other_info_1"))
        Catch ex As Exception
            strPallet_other_info_1 = ""
        End Try
        Try
            strPallet_other_info_2 = IIf(IsDBNull(row("pallet_other_info_2")) = True, "", row("pallet_other_info_2"))
        Catch ex As Exception
            strPallet_other_info_2 = ""
        End Try
        Try
            strPallet_other_info_3 = IIf(IsDBNull(row("pallet_other_info_3")) = True, "", row("pallet_other_info_3"))
        Catch ex As Exception
            strPallet_other_info_3 = ""
        End Try
        Try
            strPallet_other_info_4 = IIf(IsDBNull(row("pallet_other_info_4")) = True, "", row("pallet_other_info_4"))
        Catch ex As Exception
            strPallet_other_info_4 = ""
        End Try
        Try
            strPallet_other_info_5 = IIf(IsDBNull(row("pallet_other_info_5")) = True, "", row("pallet_other_info_5"))
        Catch ex As Exception
            strPallet_other_info_5 = ""
        End Try
        Try
            strPallet_other_info_6 = IIf(IsDBNull(row("pallet_other_info_6")) = True, "", row("pallet_other_info_6"))
        Catch ex As Exception
            strPallet_other_info_6 = ""
        End Try
        Try
            strPallet_other_info_7 = IIf(IsDBNull(row("pallet_other_info_7")) = True, "", row("pallet_other_info_7"))
        Catch ex As Exception
            strPallet_other_info_7 = ""
        End Try
        Try
            strPallet_other_info_8 = IIf(IsDBNull(row("pallet_other_info_8")) = True, "", row("pallet_other_info_8"))
        Catch ex As Exception
            strPallet_other_info_8 = ""
        End Try
        Try
            strPallet_other_info_9 = IIf(IsDBNull(row("pallet_other_info_9")) = True, "", row("pallet_other_info_9"))
        Catch ex As Exception
            strPallet_other_info_9 = ""
        End Try
        Try
            strPallet_other_info_10 = IIf(IsDBNull(row("pallet_other_info_10")) = True, "", row("pallet_other_info_10"))
        Catch ex As Exception
            strPallet_other_info_10 = ""
        End Try
        Try
            ' strPrinter_name is set only when this read succeeds; if the printer column is
            ' missing, strRow_printer becomes "" but strPrinter_name stays Nothing.
            strRow_printer = IIf(IsDBNull(row("printer")) = True, "", row("printer"))
            strPrinter_name = strRow_printer
        Catch ex As Exception
            strRow_printer = ""
        End Try
        Try
            strPallet_flag_type = IIf(IsDBNull(row("pallet_flag_type")) = True, "", row("pallet_flag_type"))
        Catch ex As Exception
            strPallet_flag_type = ""
        End Try
        Try
            strLayout = IIf(IsDBNull(row("layout")) = True, "", row("layout"))
        Catch ex As Exception
            strLayout = ""
        End Try
        Try
            ' A plain reference assignment, so the catch branch is not reached in practice; the
            ' original row stays available to subclasses for columns not copied above.
            PalletFlagRow = row
        Catch ex As Exception
            PalletFlagRow = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Each subclass decides what preparing, cleaning up and parsing the print text mean for its
    ''' own flag type.
    ''' </summary>
    Public MustOverride Function Prepare() As Boolean

    Public MustOverride Function CleanUp() As Boolean

    Public MustOverride Function ParsePrintText() As Boolean

    ''' <summary>
    ''' Returns True only when the whole load-and-print sequence finishes; any exception is logged,
    ''' the viewer is disposed, and the method returns False.
    ''' </summary>
    Public Overridable Function print() As Boolean
        Dim pdfViewer As DevExpress.XtraPdfViewer.PdfViewer = Nothing
        Try
            ' This is a global DevExpress setting, so it affects every PDF rendering in the
            ' process, not just this job.
            DevExpress.Xpf.Core.CompatibilitySettings.RenderPDFPageContentWithDirectX = False ' bugsome 15
            pdfViewer = New DevExpress.XtraPdfViewer.PdfViewer
            ' Caps printing resolution at 300 dpi, matching PrintingDpi set on the printer
            ' settings below.
            pdfViewer.MaxPrintingDpi = 300
            logg("Trying to load file [" & strFile_name & "] in Print_job.vb, method print", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            pdfViewer.LoadDocument(strFile_name)
            Dim settings As New System.Drawing.Printing.PrinterSettings
            settings.PrinterName = strPrinter_name
            settings.PrintToFile = False
            ' If the Copies setter rejects intNumber_of_copies, one copy is printed instead of
            ' failing the whole job.
            Try
                settings.Copies = intNumber_of_copies
            Catch ex As Exception
                settings.Copies = 1
            End Try

            ' The DevExpress wrapper carries the printer name and copy count from the system
            ' settings and adds the dpi and orientation; Auto lets each page pick portrait or
            ' landscape.
            Dim pdfPrinterSettings As DevExpress.Pdf.PdfPrinterSettings = New DevExpress.Pdf.PdfPrinterSettings(settings)
            pdfPrinterSettings.PrintingDpi = 300
            pdfPrinterSettings.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
            ' Hides the print progress dialog so printing needs no user interaction.
            pdfViewer.ShowPrintStatusDialog = False
            pdfViewer.RenderPageContentWithDirectX = False 'bugsome 14b

            logg("Trying to print [" & strFile_name & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If pdfViewer Is Nothing Then
                logg("Pdfviewer is nothing", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            If pdfPrinterSettings Is Nothing Then
                logg("pdfPrinterSettings is nothing", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            ' Sends the document to strPrinter_name; if that is Nothing or names an unknown
            ' printer, the exception goes to the catch below.
            pdfViewer.Print(pdfPrinterSettings)
            logg("Printed [" & strFile_name & "] successfully.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The viewer is disposed on success here and on failure in the catch, so it is
            ' released on both paths.
            pdfViewer.Dispose()
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job - print, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If pdfViewer IsNot Nothing Then
                pdfViewer.Dispose()
            End If
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Subclasses can override this to delay a job; the base class always allows printing right
    ''' away.
    ''' </summary>
    Public Overridable Function ShouldRunReportNow() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Equality uses only intRecord_no, so two jobs built from different rows with the same record
    ''' number count as equal. An Integer argument is compared directly, so a job can be matched
    ''' against a bare record number, for example 42 equals a job whose intRecord_no is 42.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        If TypeOf obj Is Pallet_Flag_Print_Job Then
            Dim ppf As Pallet_Flag_Print_Job = obj
            Return ppf.intRecord_no = Me.intRecord_no
        ElseIf TypeOf obj Is Integer Then
            Return Me.intRecord_no = obj
        Else
            Return False
        End If
    End Function

End Class
