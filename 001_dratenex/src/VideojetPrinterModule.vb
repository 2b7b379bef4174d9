' Drives a Videojet printer over TCP with the running work order's numbers, using company tables
' that are cached and refreshed on a timer. DataManager holds four tables fetched through objws,
' each with its own age and lock, and hands callers copies rather than the cached table.
' VideojetPrinterModule keeps the latest process value whose Record_no matches its record link. On
' each DoWork pass it finds the printer whose printer_no equals that value, then the running order
' for its machine_id. Only when both are found does it send a date-and-time command and then a
' text update. GetPrinter must run before GetRunningOrder, because GetRunningOrder returns Nothing
' while no printer is selected.
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Caches four company tables, each with its own timestamp, age in seconds and lock object, so that
''' a slow fetch of one table never blocks readers of another.
''' </summary>
Public Class DataManager
	Private company_id As String
	Private company_key As String

	Private dtObject_status As DataTable

	Private dtObject_status_timestamp As Date
	''' <summary>
	''' Age is in seconds. For example, a table fetched at 10:00:00 is served from cache at 10:00:59
	''' and fetched again on a call at 10:01:01.
	''' </summary>
	Private intObject_status_age As Integer = 60
	Private objObject_status_sync_lock As New Object()

	Private dtObject_running_work_order As DataTable

	Private dtObject_running_work_order_timestamp As Date
	Private intObject_running_work_order_age As Integer = 60
	Private objObject_running_work_order_sync_lock As New Object()

	Private dtObject_printer As DataTable

	Private dtObject_printer_timestamp As Date
	''' <summary>
	''' The printer and part tables live five minutes (300 seconds), the status and work order
	''' tables one minute.
	''' </summary>
	Private intObject_printer_age As Integer = 60 * 5
	Private objObject_printer_sync_lock As New Object()

	Private dtObject_part As DataTable

	Private dtObject_part_timestamp As Date
	Private intObject_part_age As Integer = 60 * 5
	Private objObject_part_sync_lock As New Object()

	Public Sub New(company_id As String,
				   company_key As String)
		Me.company_id = company_id
		Me.company_key = company_key
	End Sub

	Public Function GetObjectStatus() As DataTable
		SyncLock objObject_status_sync_lock
			' Refetches when nothing is cached yet or the age has passed. The timestamp is only
			' written after the call returns, so a thrown exception leaves it stale and the next
			' call retries at once.
			If IsNothing(dtObject_status) Or dtObject_status_timestamp.AddSeconds(intObject_status_age) < Now Then
				Try
					Dim ds As DataSet = objws.fensavo_get_company_status(company_id, company_key)
					If Not IsNothing(ds) Then
						If ds.Tables.Count > 0 Then
							' A reply that is Nothing or has no tables keeps the previous table
							' but still resets the timestamp, so the old data is served for
							' another full age period.
							dtObject_status = ds.Tables(0)
						End If
					End If
					dtObject_status_timestamp = Now
				Catch ex As Exception
					logg("Exception in DataManager - GetObjectStatus, message: " & ex.Message, "data_manager", "yyyy-MM-dd HH:mm:ss", "")

				End Try
			End If
			If IsNothing(dtObject_status) Then
				Return Nothing
			Else
				' Returns a copy so that callers can change rows without touching the shared
				' cache, which other threads read under this lock.
				Return dtObject_status.Copy
			End If
		End SyncLock
	End Function

	Public Function GetObjectRunningWorkOrder() As DataTable
		SyncLock objObject_running_work_order_sync_lock
			' Same refresh rule as GetObjectStatus, using the one-minute age of the running work
			' order table.
			If IsNothing(dtObject_running_work_order) Or dtObject_running_work_order_timestamp.AddSeconds(intObject_running_work_order_age) < Now Then
				Try
					Dim ds As DataSet = objws.fensavo_get_company_running_work_orders(company_id, company_key)
					If Not IsNothing(ds) Then
						If ds.Tables.Count > 0 Then
							dtObject_running_work_order = ds.Tables(0)
						End If
					End If
					dtObject_running_work_order_timestamp = Now
				Catch ex As Exception
					logg("Exception in DataManager - GetObjectRunningWorkOrder, message: " & ex.Message, "data_manager", "yyyy-MM-dd HH:mm:ss", "")

				End Try
			End If

			If IsNothing(dtObject_running_work_order) Then
				Return Nothing
			Else
				Return dtObject_running_work_order.Copy
			End If
		End SyncLock
	End Function

	Public Function GetObjectPrinter() As DataTable
		SyncLock objObject_printer_sync_lock
			' Same refresh rule, on the five-minute printer cache that GetPrinter scans on every
			' DoWork pass.
			If IsNothing(dtObject_printer) Or dtObject_printer_timestamp.AddSeconds(intObject_printer_age) < Now Then
				Try
					Dim ds As DataSet = objws.fensavo_get_company_printers(company_id, company_key)
					If Not IsNothing(ds) Then
						If ds.Tables.Count > 0 Then
							dtObject_printer = ds.Tables(0)
						End If
					End If
					dtObject_printer_timestamp = Now
				Catch ex As Exception
					logg("Exception in DataManager - GetObjectPrinter, message: " & ex.Message, "data_manager", "yyyy-MM-dd HH:mm:ss", "")

				End Try
			End If

			If IsNothing(dtObject_printer) Then
				Return Nothing
			Else
				Return dtObject_printer.Copy
			End If
		End SyncLock
	End Function

	Public Function GetObjectParts() As DataTable
		SyncLock objObject_part_sync_lock
			' Logs each download attempt, unlike the other three getters.
			If IsNothing(dtObject_part) Or dtObject_part_timestamp.AddSeconds(intObject_part_age) < Now Then
				logg("Downloading object parts data.", "data_manager", "yyyy-MM-dd HH:mm:ss", "")
				Try
					Dim ds As DataSet = objws.fensavo_get_object_parts_list_3_0(company_id, company_key)
					If Not IsNothing(ds) Then
						If ds.Tables.Count > 0 Then
							dtObject_part = ds.Tables(0)
						End If
					End If
					dtObject_part_timestamp = Now
				Catch ex As Exception
					logg("Exception in DataManager - GetObjectParts, message: " & ex.Message, "data_manager", "yyyy-MM-dd HH:mm:ss", "")

				End Try
			End If

			If IsNothing(dtObject_part) Then
				Return Nothing
			Else
				Return dtObject_part.Copy
			End If
		End SyncLock
	End Function
End Class

Public Class VideojetPrinterModule
	Inherits CommunicationModule

	Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
	Private machine_id As String

	Private latestProcess_value As ProcessParameter
	Private printer_number_record_link As Integer

	Private data_manager As DataManager
	''' <summary>
	''' Rebuilt on each DoWork pass by GetPrinter and read by GetRunningOrder and SendMessage, so it
	''' is Nothing whenever no printer row matched.
	''' </summary>
	Private selectedPrinter As Printer

	Private Class Printer
		Public Printer_no As String
		Public Printer_description As String
		Public Printer_name As String

		Public Sub New(Printer_no As String,
					   Printer_description As String,
					   Printer_name As String)
			Me.Printer_description = Printer_description
			Me.Printer_no = Printer_no
			Me.Printer_name = Printer_name
		End Sub
	End Class

	Public Sub New(record_link As Integer,
				   ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter),
				   ByRef data_manager As DataManager)
		MyBase.New(10000)
		Me.dictProcess_parameters = dictProcess_parameters
		Me.data_manager = data_manager
		Me.moduleName = "VideojetPrinterModule"
		Me.printer_number_record_link = record_link
		Me.loggFile = Me.moduleName
		' When record_link has no entry, machine_id stays Nothing and the log file name carries no
		' machine suffix.
		If dictProcess_parameters.ContainsKey(record_link) Then
			Me.machine_id = dictProcess_parameters(record_link).Machine_id
			Me.loggFile = Me.loggFile & machine_id
		End If
	End Sub

	Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
		Try
			If processValue Is Nothing Then
				Return False
			End If

			' Only values for the configured record are kept. Returning True marks the value as
			' taken by this module, and any other record returns False.
			If processValue.Record_no = Me.printer_number_record_link Then
				latestProcess_value = processValue
				Return True
			End If

			Return False

		Catch ex As Exception
			Me.OnLoggValue("Exception in OrderPlanningModule - ProcessValueChanged, message: " & ex.Message)
		End Try

		Return False
	End Function

	Protected Overrides Sub ReloadSettings()
		MyBase.ReloadSettings()
		Dim settings As Dictionary(Of String, String) = Me.ModuleSettings

	End Sub

	Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
		Try
			GetPrinter()
			Dim runningWorkOrder As DataRow = GetRunningOrder()
			' Nothing is sent unless both a matching printer and a running order for this machine
			' were found.
			If runningWorkOrder IsNot Nothing AndAlso selectedPrinter IsNot Nothing Then

				Dim setDateAndTimeMessage As New VideoJetSetDateAndTimeCommand()
				' The date-and-time command always goes first, before the text update on the same
				' printer.
				Dim setDateAndTimeMessageResponse As String = SendMessage(setDateAndTimeMessage)
				If Not String.IsNullOrEmpty(setDateAndTimeMessageResponse) Then
					OnLoggValue("Message sent to printer.")
				Else
					OnLoggValue("Unable to send message to printer.")
				End If

				' DBNull columns become empty strings, so the printer still receives a text update
				' with blank fields.
				Dim part_no As String = CType(Microsoft.VisualBasic.IIf(IsDBNull(runningWorkOrder("part_no")), "", runningWorkOrder("part_no")), String)
				Dim work_order_no As String = CType(Microsoft.VisualBasic.IIf(IsDBNull(runningWorkOrder("work_order_no")), "", runningWorkOrder("work_order_no")), String)

				Dim updateMessageText As New VideoJetUpdateMessageTextCommand()
				' The work order number goes in the entry built with a first argument of 0, and
				' the other three entries use 1. The @Date-YYYY and @Time strings are passed to
				' the printer unchanged.
				updateMessageText.AddMessage(New VideoJetUpdateMessageTextCommandMessage(0, 1, 10, work_order_no))
				updateMessageText.AddMessage(New VideoJetUpdateMessageTextCommandMessage(1, 100, 10, part_no))
				updateMessageText.AddMessage(New VideoJetUpdateMessageTextCommandMessage(1, 350, 10, "@Date-YYYY"))
				updateMessageText.AddMessage(New VideoJetUpdateMessageTextCommandMessage(1, 450, 10, "@Time"))
				Dim updateMessageTextResponse As String = SendMessage(updateMessageText)
				If Not String.IsNullOrEmpty(updateMessageTextResponse) Then
					OnLoggValue("Message sent to printer.")
				Else
					OnLoggValue("Unable to send message to printer.")
				End If
			End If

		Catch ex As Exception
			Me.OnLoggValue("Exception in OrderPlanningModule - DoWork, message: " & ex.Message)
		End Try
	End Sub

	Private Function SendMessage(ByRef videoPrintMessage As VideoJetPrinterCommand) As String
		Try
			' Every command uses TCP port 3100 on the host given by the selected printer's
			' printer_name.
			Dim videoJetPrinter As Integer = 3100
			OnLoggValue("Sending message to printer " & selectedPrinter.Printer_name & ":" & videoJetPrinter & " " & videoPrintMessage.GetCommandText())
			Using client As New TcpClient(selectedPrinter.Printer_name, videoJetPrinter)
			OnLoggValue("Creating to socket " & selectedPrinter.Printer_name & ":" & videoJetPrinter)
			Dim data As [Byte]() = Encoding.ASCII.GetBytes(videoPrintMessage.GetCommandText())
			Dim dataAsAsciiString As String = "Message in ASCII: "
			' Each byte's decimal value is appended with no separator, so bytes 65 and 66 are
			' logged as 6566.
			For Each datum As [Byte] In data
				dataAsAsciiString &= datum.ToString()
			Next
			OnLoggValue(dataAsAsciiString)
			OnLoggValue("Converted message: " & videoPrintMessage.GetCommandText() & " to " & data.Length & " ASCII-Bytes")
			Dim stream As NetworkStream = client.GetStream()
			OnLoggValue("Opened data stream")
			stream.Write(data, 0, data.Length)
			OnLoggValue("Sent data")
			' New Byte(1024) gives 1025 elements, because 1024 is the upper bound. A single Read
			' takes whatever arrives first, up to that size.
			Dim responseData As [Byte]() = New [Byte](1024) {}
			Dim bytes As Int32 = stream.Read(responseData, 0, responseData.Length)
			OnLoggValue("Received " & bytes)
			' The whole buffer is decoded, including unfilled zero bytes. The result is therefore
			' non-empty after any completed read, and DoWork's empty check only catches the
			' exception path that returns "".
			Dim responseMessage As String = System.Text.Encoding.ASCII.GetString(responseData)
			OnLoggValue("Message received " & responseMessage)
			stream.Close()
			stream.Dispose()
			OnLoggValue("Stream is closed and disposed")

			' Returning inside the Using block still disposes the TcpClient.
			Return responseMessage
			End Using
		Catch ex As Exception
			Me.OnLoggValue("Exception in VideojetPrinterModule - SendMessage, message: " & ex.Message)
		End Try

		Return ""
	End Function

	Private Sub GetPrinter()
		' Cleared first, so a pass with no process value or no matching row leaves no printer
		' selected.
		selectedPrinter = Nothing
		If latestProcess_value IsNot Nothing Then
			Dim dt As DataTable = data_manager.GetObjectPrinter()
			If dt IsNot Nothing Then
				For Each dr As DataRow In dt.Rows
					Dim printer_no As String = Microsoft.VisualBasic.IIf(IsDBNull(dr("printer_no")), "", dr("printer_no")).ToString()
					' The row's printer_no is compared as text with the process value. The loop
					' does not stop at a match, so when several rows match, the last one wins.
					If printer_no = latestProcess_value.vtqItem.Value.ToString() Then
						Dim newPrinter_no As String = CType(Microsoft.VisualBasic.IIf(IsDBNull(dr("printer_no")), "", dr("printer_no")), String)
						Dim printer_description As String = CType(Microsoft.VisualBasic.IIf(IsDBNull(dr("printer_description")), "", dr("printer_description")), String)
						Dim printer_name As String = CType(Microsoft.VisualBasic.IIf(IsDBNull(dr("printer_name")), "", dr("printer_name")), String)
						selectedPrinter = New Printer(newPrinter_no, printer_description, printer_name)
					End If
				Next
			End If
		End If
	End Sub

	Private Function GetRunningOrder() As DataRow
		If selectedPrinter IsNot Nothing Then
			Dim dt As DataTable = data_manager.GetObjectRunningWorkOrder()
			If dt IsNot Nothing Then
				For Each dr As DataRow In dt.Rows
					' Returns the first row whose machine_id equals this module's machine_id. Rows
					' with a DBNull machine_id are skipped before the comparison.
					If Not IsDBNull(dr("machine_id")) AndAlso dr("machine_id") = Me.machine_id Then
						Return dr
					End If
				Next
			End If
		End If
		Return Nothing
	End Function
End Class
