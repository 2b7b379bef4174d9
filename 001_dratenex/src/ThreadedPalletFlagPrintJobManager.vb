' Runs pallet flag print jobs with one background worker per printer name. AddPrintJobToQueue
' creates a ThreadedPrinterQueue the first time a printer name is seen, records the job in
' lstProcessing and enqueues it. The queue's worker thread runs Prepare and then print on each job
' and raises a finished or failed event. The handlers run on that worker thread, send the new
' status to the server and push the job onto a concurrent queue. UpdatePrintStatus drains those
' queues and removes the jobs from lstProcessing so the same job can be queued again. cdict and
' lstProcessing are plain collections that the handlers do not touch.
Imports System.Collections.Concurrent
Imports System.Threading
Imports Newtonsoft.Json
Public Class ThreadedPalletFlagPrintJobManager
    ''' <summary>
    ''' Keyed by printer name; jobs without a printer name share the "" key.
    ''' </summary>
    Private cdict As New Dictionary(Of String, ThreadedPrinterQueue)
    ''' <summary>
    ''' Jobs that were added but not yet cleared by UpdatePrintStatus; duplicates are found with
    ''' List.Contains, which uses the job type's Equals.
    ''' </summary>
    Private lstProcessing As New List(Of Pallet_Flag_Print_Job)
    Private lstFinished As New ConcurrentQueue(Of Pallet_Flag_Print_Job)
    Private lstFailed As New ConcurrentQueue(Of Pallet_Flag_Print_Job)

    ''' <summary>
    ''' Gives a snapshot of waiting jobs per printer; the job a worker is currently handling has
    ''' already been dequeued and is not counted.
    ''' </summary>
    Public Function GetQueue() As DataSet
        Dim ds As DataSet = New DataSet
        ds.Tables.Add("PrinterQueue")
        ds.Tables("PrinterQueue").Columns.Add("Printer")
        ds.Tables("PrinterQueue").Columns.Add("Queue")
        For Each kv As KeyValuePair(Of String, ThreadedPrinterQueue) In cdict
            Dim row As DataRow = ds.Tables("PrinterQueue").NewRow
            row.Item("Printer") = kv.Key
            row.Item("Queue") = kv.Value.GetQueueCount()
            ds.Tables("PrinterQueue").Rows.Add(row)
        Next
        Return ds
    End Function

    Public Sub UpdatePrintStatus()

        If lstFinished.Count > 0 Then
            Dim job As Pallet_Flag_Print_Job
            ' Drains until the queue is empty or a Nothing entry is met; the Count check above
            ' only skips the loop when nothing is waiting.
            While lstFinished.TryDequeue(job) AndAlso job IsNot Nothing

                If lstProcessing.Contains(job) Then
                    lstProcessing.Remove(job)
                End If
            End While
        End If

        If lstFailed.Count > 0 Then
            Dim job As Pallet_Flag_Print_Job
            While lstFailed.TryDequeue(job) AndAlso job IsNot Nothing

                If lstProcessing.Contains(job) Then
                    lstProcessing.Remove(job)
                End If
            End While
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, because the event handlers call it. A non-zero call_code is only
    ''' logged, and the history note is sent only when the job left a non-empty strPrint_note.
    ''' </summary>
    Private Shared Sub UpdatePrintJobStatus(ByVal pj As Pallet_Flag_Print_Job, ByVal newStatus As String)
        Dim send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_print_job_status) With {.company_id = pj.strCompany_id, .company_key = pj.strCompany_key}
        send_data.AddValue("print_text", pj.strPrint_text)
        send_data.AddValue("date", pj.dtPrint_date)
        send_data.AddValue("alternative_printer", "")
        send_data.AddValue("print_status", newStatus)
        send_data.AddValue("record_no", pj.intRecord_no)
        logg("update_print_job_status, record_no " & pj.intRecord_no)
        Dim return_data As FensavoReturnData = send_data.Execute
        If return_data.call_code <> 0 Then
            logg("frmScheduler - btnPrint_Click, bwPrinter_DoWork, stop_time call_code: " & return_data.call_code & ", call_message: " & return_data.call_message)
        End If
        If Not String.IsNullOrEmpty(pj.strPrint_note) Then
            objws.fensavo_update_pallet_flag_history_note(pj.strCompany_id, pj.strCompany_key, pj.intRecord_no, pj.strPrint_note)
        End If
    End Sub

    Public Function AddPrintJobToQueue(ByVal pj As Pallet_Flag_Print_Job) As Boolean
        Try
            If pj IsNot Nothing Then
                ' Normalised to "" because a Dictionary key cannot be Nothing.
                If String.IsNullOrEmpty(pj.strPrinter_name) Then pj.strPrinter_name = ""
                If Not cdict.ContainsKey(pj.strPrinter_name) Then
                    Dim ptq As New ThreadedPrinterQueue
                    ' Handlers are attached once, when the queue for a printer is created.
                    AddHandler ptq.FailedPrintJob, AddressOf FailedPrintJob
                    AddHandler ptq.FinishedPrintJob, AddressOf FinishedPrintJob
                    cdict.Add(pj.strPrinter_name, ptq)
                End If

                ' A job already in lstProcessing is not queued twice, and the call returns False;
                ' a Nothing job also returns False.
                If Not IsProcessing(pj) Then
                    lstProcessing.Add(pj)
                    cdict(pj.strPrinter_name).AddToQueue(pj)
                    Return True
                End If

            End If

        Catch ex As Exception
            logg("Exception occured in ThreadedPalletFlagPrintJobManager - AddPrintJobToQueue, message: " & ex.Message)
        End Try
        Return False
    End Function

    Private Sub FinishedPrintJob(ByVal pj As Pallet_Flag_Print_Job)
        UpdatePrintJobStatus(pj, "Printed")
        lstFinished.Enqueue(pj) 'Handled on main thread
    End Sub
    Private Sub FailedPrintJob(ByVal pj As Pallet_Flag_Print_Job)
        logg("Failed to prepare pallet flag print job " & pj.intRecord_no.ToString)
        ' Each failure moves the status one step: new to r1, r1 to r2, r2 to r3, and r3 or any
        ' unknown value to Error. For example, "R2" becomes "r2" after ToLower and so moves to r3.
        Dim printStatus As String = pj.PalletFlagRow("print_status")
        Dim newStatus As String = ""
        Select Case printStatus.ToLower
            Case "new"
                newStatus = "r1"
            Case "r1"
                newStatus = "r2"
            Case "r2"
                newStatus = "r3"
            Case "r3"
                newStatus = "Error"
            Case Else
                newStatus = "Error"
        End Select
        UpdatePrintJobStatus(pj, newStatus)
        lstFailed.Enqueue(pj) 'Handled on main thread
    End Sub

    Private Function IsProcessing(ByVal pf As Pallet_Flag_Print_Job)
        If lstProcessing.Contains(pf) Then
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' At most one worker thread runs per queue; a non-Nothing threadT means a worker is running.
    ''' </summary>
    Private Class ThreadedPrinterQueue
        Private lstProcessing As New ConcurrentQueue(Of Pallet_Flag_Print_Job)
        Private threadT As Threading.Thread
        Private syncObj As New Object

        Public Event FinishedPrintJob(ByVal pj As Pallet_Flag_Print_Job)
        Public Event FailedPrintJob(ByVal pj As Pallet_Flag_Print_Job)

        Public Function IsPrinting() As Boolean
            Return (threadT IsNot Nothing)
        End Function

        Public Sub StartPrinting()
            ' The check and the start happen under the same lock as the worker's exit test, so a
            ' job added while the worker is finishing is either picked up by that worker or starts
            ' a new one.
            SyncLock syncObj
                If Not IsPrinting() Then
                    threadT = New System.Threading.Thread(AddressOf PrintQueue)
                    threadT.Start()
                End If
            End SyncLock
        End Sub

        Public Sub AddToQueue(ByVal pj As Pallet_Flag_Print_Job)
            Try
                lstProcessing.Enqueue(pj)
                StartPrinting()
            Catch ex As Exception
                logg("Exception occured in ThreadedPrinterQueue - AddToQueue")
            End Try
        End Sub

        Public Sub PrintQueue()
            Try
                Dim pj As Pallet_Flag_Print_Job
                While True
                ' Timing is logged only for jobs whose Prepare succeeded; a failed Prepare raises
                ' FailedPrintJob without calling print.
                While lstProcessing.TryDequeue(pj) AndAlso pj IsNot Nothing
                    Dim startPrepare As Date = Now
                    Dim prepared As Boolean = pj.Prepare
                    Dim startPrint As Date = Now
                    If prepared Then
                        Dim endPrint As Date
                        ' The Boolean result is held as an Object, and the If below converts it
                        ' back to a Boolean.
                        Dim printSucceded As Object = pj.print()
                        endPrint = Now
                        Try
                            Dim prepareTime As TimeSpan = startPrint - startPrepare
                            Dim printTime As TimeSpan = endPrint - startPrint
                            logg("Prepare took: " & prepareTime.TotalMilliseconds)
                            logg("Print took: " & printTime.TotalMilliseconds)
                        Catch

                        End Try
                        If printSucceded Then
                            RaiseEvent FinishedPrintJob(pj)
                        Else
                            RaiseEvent FailedPrintJob(pj)
                        End If
                    Else
                        RaiseEvent FailedPrintJob(pj)
                    End If

                End While
                ' Re-checks emptiness under the lock, so a job enqueued after the inner loop ended
                ' keeps this thread looping instead of being stranded.
                SyncLock syncObj
                    If lstProcessing.IsEmpty Then
                        threadT = Nothing
                        Exit While
                    End If
                End SyncLock
                End While
            Catch ex As Exception
                logg("Exception occured in ThreadedPrinterQueue - PrintQueue")
                ' On an exception the worker clears itself and, if jobs remain, starts a fresh
                ' thread; SyncLock lets this same thread take syncObj again inside StartPrinting.
                SyncLock syncObj
                    threadT = Nothing
                    If Not lstProcessing.IsEmpty Then StartPrinting()
                End SyncLock
            End Try
        End Sub

        ''' <summary>
        ''' Counts only jobs still waiting in this printer's queue.
        ''' </summary>
        Public Function GetQueueCount() As Integer
            Return lstProcessing.Count
        End Function
    End Class


End Class
