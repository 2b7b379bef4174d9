' Builds a pallet flag for a work order's next operation, renders it to an in-memory PDF and sends
' that PDF to a printer. Prepare first calls ParsePrintText to read printer settings from the
' semicolon-separated print text. It then copies work order columns into string fields and writes
' them onto report labels. Create_PDF exports the report into memStream, which print later reads
' and CleanUp disposes. Prepare must therefore succeed before print, and CleanUp belongs after
' print.
Imports System.IO
Imports System.Drawing.Printing

Public Class Print_Job_Pyramid_Next_Operation
	Inherits Pallet_Flag_Print_Job

	Private strPallet_flag_number As String
	Private rowWork_order As DataRow

	Private strCustomer_name As String
	Private strProduct_description As String
	Private strProduct_description_2 As String
	Private strCustomer_part_no As String
	Private strPart_info_1 As String
	Private strCustomer_order_no As String
	Private strCompleted_week As String
	Private strStart_week As String
	Private strTotal_amount As String
	Private strOperation_description As String
	Private strTransaction_time As String
	Private strRegistered_time As String
	Private strSignature As String
	Private strReported_amount As String
	Private strInfo_1 As String
	Private strGoods_marking As String
	Private strNext_operation_resource_group As String
	Private strNext_operation_description As String
	Private strWork_order_specifik As String
	Private strPart_no As String

	Private memStream As IO.MemoryStream

	''' <summary>
	''' row goes to the base job, which supplies the print text, dates, quantities and employee;
	''' rowWork_order supplies the flag's work order details.
	''' </summary>
	Public Sub New(ByVal row As DataRow, ByVal rowWork_order As DataRow)
		MyBase.New(row)

		Me.rowWork_order = rowWork_order
	End Sub

	Public Overrides Function Prepare() As Boolean
		Try
			Me.ParsePrintText()

			' The result of ParsePrintText is not checked, so these two tests are what stop an
			' unusable job. A copy count that did not parse was set to 0 and fails here.
			If String.IsNullOrEmpty(Me.strPrinter_name) Then Return False
			If Me.intNumber_of_copies < 1 Then Return False

			' A database null becomes "-", so every label shows something. A column missing from
			' the row throws instead, and the outer Catch returns False.
			Me.strCustomer_name = IIf(IsDBNull(Me.rowWork_order.Item("customer_name")), "-", Me.rowWork_order.Item("customer_name"))
			Me.strCustomer_part_no = IIf(IsDBNull(Me.rowWork_order.Item("customer_part_no")), "-", Me.rowWork_order.Item("customer_part_no"))
			Me.strCustomer_order_no = IIf(IsDBNull(Me.rowWork_order.Item("customer_order_no")), "-", Me.rowWork_order.Item("customer_order_no"))
			Me.strOperation_description = IIf(IsDBNull(Me.rowWork_order.Item("op_description")), "-", Me.rowWork_order.Item("op_description"))
			Me.strInfo_1 = IIf(IsDBNull(Me.rowWork_order.Item("other_info_1")), "-", Me.rowWork_order.Item("other_info_1"))
			Me.strProduct_description = IIf(IsDBNull(Me.rowWork_order.Item("part_description")), "-", Me.rowWork_order.Item("part_description"))
			Me.strGoods_marking = IIf(IsDBNull(Me.rowWork_order.Item("other_info_2")), "-", Me.rowWork_order.Item("other_info_2"))
			Me.strTotal_amount = IIf(IsDBNull(Me.rowWork_order.Item("work_order_qty")), "-", Me.rowWork_order.Item("work_order_qty"))
			Me.strCompleted_week = IIf(IsDBNull(Me.rowWork_order.Item("planned_end_week_next_op")), "-", Me.rowWork_order.Item("planned_end_week_next_op"))
			Me.strStart_week = IIf(IsDBNull(Me.rowWork_order.Item("other_info_11")), "-", Me.rowWork_order.Item("other_info_11"))
			Me.strNext_operation_resource_group = IIf(IsDBNull(Me.rowWork_order.Item("next_machine_id")), "-", Me.rowWork_order.Item("next_machine_id"))
			Me.strNext_operation_description = IIf(IsDBNull(Me.rowWork_order.Item("next_op_description")), "-", Me.rowWork_order.Item("next_op_description"))
			' Unlike the other columns, a null here becomes an empty string, so the provider label
			' is left blank.
			Me.strWork_order_specifik = IIf(IsDBNull(Me.rowWork_order.Item("other_info_3")), "", Me.rowWork_order.Item("other_info_3"))
			Me.strPart_info_1 = IIf(IsDBNull(Me.rowWork_order.Item("other_info_4")), "-", Me.rowWork_order.Item("other_info_4"))
			' Both strings come from the single job timestamp, one holding the date and the other
			' the time of day.
			Me.strTransaction_time = Me.dtPrint_date.ToString("yyyy-MM-dd")
			Me.strRegistered_time = Me.dtPrint_date.ToString("HH:mm:ss")
			Me.strPart_no = IIf(IsDBNull(Me.rowWork_order.Item("part_no")), "-", Me.rowWork_order.Item("part_no"))

			' Drops the first two characters, so a six-character value keeps its last four. The
			' "-" placeholder is too short, so Substring throws, the error is swallowed and "-" is
			' kept.
			Try
				Me.strCompleted_week = Me.strCompleted_week.Substring(2)
			Catch ex As Exception

			End Try
			Try
				Me.strStart_week = Me.strStart_week.Substring(2)
			Catch ex As Exception

			End Try
			' For this company id a different report is exported, with none of the labels below
			' filled in.
			If strCompany_id = "5082" Then
				Dim rep As New fensavo_wrong_pallet_flag
				Return Me.Create_PDF(rep)
			End If

			Dim report As New fensavo_pallet_flag_next_operation

			CType(report.lblCustomer_name, DevExpress.XtraReports.UI.XRLabel).Text = Me.strCustomer_name
			CType(report.lblCustomer_order_nr, DevExpress.XtraReports.UI.XRLabel).Text = Me.strCustomer_order_no
			CType(report.lblOur_part_no, DevExpress.XtraReports.UI.XRLabel).Text = Me.strPart_no
			CType(report.lblPart_description, DevExpress.XtraReports.UI.XRLabel).Text = Me.strProduct_description
			CType(report.lblDescription_2, DevExpress.XtraReports.UI.XRLabel).Text = Me.strProduct_description
			CType(report.lblCustomer_part_no, DevExpress.XtraReports.UI.XRLabel).Text = Me.strCustomer_part_no
			CType(report.lblRegistered_time, DevExpress.XtraReports.UI.XRLabel).Text = Me.strRegistered_time
			' The reported amount is the job's good quantity from the base class, not a work order
			' column.
			CType(report.lblReported_amount, DevExpress.XtraReports.UI.XRLabel).Text = Me.dblGood_qty.ToString()
			CType(report.lblTo_nr, DevExpress.XtraReports.UI.XRLabel).Text = Me.strWork_order_no
			CType(report.lblTotal_amount_to, DevExpress.XtraReports.UI.XRLabel).Text = Me.strTotal_amount
			CType(report.lblTransaction_time, DevExpress.XtraReports.UI.XRLabel).Text = Me.strTransaction_time
			CType(report.lblWeek_start, DevExpress.XtraReports.UI.XRLabel).Text = Me.strStart_week
			CType(report.lblWeek_done, DevExpress.XtraReports.UI.XRLabel).Text = Me.strCompleted_week
			CType(report.lblResource_group, DevExpress.XtraReports.UI.XRLabel).Text = Me.strNext_operation_resource_group
			CType(report.lblOperation, DevExpress.XtraReports.UI.XRLabel).Text = Me.strNext_operation_description
			CType(report.lblReport_signature, DevExpress.XtraReports.UI.XRLabel).Text = Me.strEmployee
			CType(report.lblOperation_description, DevExpress.XtraReports.UI.XRLabel).Text = Me.strOperation_description
			CType(report.lblProvider_info, DevExpress.XtraReports.UI.XRLabel).Text = Me.strWork_order_specifik

			Return Me.Create_PDF(report)
		Catch ex As Exception
			logg("Exception in Print_Job_Pyramid_Next_Operation - Prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		End Try
		Return False
	End Function

	Public Overrides Function ParsePrintText() As Boolean
		Try
			' Parts are read by position: type, machine, printer, copies, pallet flag number,
			' signature. With fewer than six parts an index exception is logged after the earlier
			' fields are already set. Any extra parts are ignored.
			Dim strArr() As String = strPrint_text.Split(";")
			Me.strPrint_type = strArr(0)
			Me.strMachine_id = strArr(1)
			Me.strPrinter_name = strArr(2)
			If Not Int32.TryParse(strArr(3), Me.intNumber_of_copies) Then Me.intNumber_of_copies = 0
			Me.strPallet_flag_number = strArr(4)
			Me.strSignature = strArr(5)

			Return True
		Catch ex As Exception
			logg("Exception in Print_Job_Pyramid_Next_Operation - ParsePrintText, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		End Try
		Return False
	End Function

	Public Overrides Function CleanUp() As Boolean
		Try
			' Deletes the job's file only when a name is set and the file exists. The stream is
			' then released and set to Nothing, so a later print call fails its empty check.
			If Not String.IsNullOrEmpty(Me.strFile_name) AndAlso My.Computer.FileSystem.FileExists(Me.strFile_name) Then
				My.Computer.FileSystem.DeleteFile(Me.strFile_name)
			End If

			If Me.memStream IsNot Nothing Then
				Me.memStream.Dispose()
				Me.memStream = Nothing
			End If

			Return True
		Catch ex As Exception
			logg("Exception in Print_Job_Pyramid_Next_Operation - CleanUp, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		End Try
		Return False
	End Function

	Private Function Create_PDF(ByVal report As DevExpress.XtraReports.UI.XtraReport) As Boolean
		Try
			' The pages must be generated before export, or the PDF would have no content.
			report.CreateDocument()
			Me.memStream = New IO.MemoryStream
			report.ExportToPdf(Me.memStream, Nothing)
			' Rewinds the stream so the viewer in print reads the PDF from its first byte.
			Me.memStream.Position = 0
			report.Dispose()
			Return True
		Catch ex As Exception
			' If export fails, memStream may exist but be empty; print rejects a zero-length
			' stream.
			logg("Exception in Print_Job_Pyramid_Warehouse - Create_PDF, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		Finally
			If report IsNot Nothing Then
				report.Dispose()
				report = Nothing
			End If
		End Try
		Return False
	End Function

	Public Overrides Function print() As Boolean
		Dim viewer As DevExpress.XtraPdfViewer.PdfViewer = Nothing
		Try
			' Guards against print being called without a successful Prepare or after CleanUp.
			If Me.memStream Is Nothing OrElse Me.memStream.Length = 0 Then
				logg("Failed to print. Memorystream is empty.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
				Return False
			End If

			viewer = New DevExpress.XtraPdfViewer.PdfViewer

			' The viewer cap and the printer setting below both use 300 DPI, so output is not
			' limited to a lower resolution.
			viewer.MaxPrintingDpi = 300

			viewer.LoadDocument(Me.memStream)

			Dim printerSetting As New PrinterSettings
			printerSetting.PrinterName = Me.strPrinter_name
			printerSetting.PrintToFile = False
			Try
				' CShort overflows for counts above 32767; in that case a single copy is printed
				' instead.
				printerSetting.Copies = CShort(Me.intNumber_of_copies)
			Catch ex As Exception
				printerSetting.Copies = CShort(1)
			End Try

			' The standard printer settings are wrapped so the PDF viewer can use the chosen
			' printer and copy count.
			Dim printerSettings As New DevExpress.Pdf.PdfPrinterSettings(printerSetting)
			printerSettings.PrintingDpi = 300
			printerSettings.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto

			' Hides the print status dialog so printing runs without any user interaction.
			viewer.ShowPrintStatusDialog = False
			viewer.Print(printerSettings)
			viewer.Dispose()

			Return True
		Catch ex As Exception
			logg("Exception in Print_Job - print, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
		Finally
			If viewer IsNot Nothing Then viewer.Dispose()
		End Try

		Return False
	End Function

End Class
