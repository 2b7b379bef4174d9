' The scheduler's threaded pallet flag printing (frmScheduler with threaded printing on): the jobs
' Print_Job_Factory makes are handed to ThreadedPalletFlagPrintJobManager, which prints them on one
' thread per printer and reports each back through update_print_job_status, here to the back-end
' stand-in.
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class PrintQueueTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "printqueue_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private server As Process

    ''' <summary>
    ''' A job of the queue; with throws its prepare fails with an exception, as a failing service call
    ''' makes a real job's prepare do.
    ''' </summary>
    Private Class StandInJob
        Inherits Global.dratenex.Pallet_Flag_Print_Job

        Public ReadOnly Prepared As New Threading.ManualResetEventSlim(False)
        Public ReadOnly Printed As New Threading.ManualResetEventSlim(False)
        Private ReadOnly throws As Boolean

        Public Sub New(row As DataRow, throws As Boolean)
            MyBase.New(row)
            Me.throws = throws
        End Sub

        Public Overrides Function Prepare() As Boolean
            Prepared.Set()
            If throws Then Throw New InvalidOperationException("The service call failed.")
            Return True
        End Function

        Public Overrides Function print() As Boolean
            Printed.Set()
            Return True
        End Function

        Public Overrides Function CleanUp() As Boolean
            Return True
        End Function

        Public Overrides Function ParsePrintText() As Boolean
            Return True
        End Function
    End Class

    <Fact>
    Public Sub A_job_for_a_printer_whose_last_job_threw_is_still_printed()
        Directory.CreateDirectory(dataFolder)
        Directory.SetCurrentDirectory(root)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, dataFolder)
        PointClientAtServer(port)

        Dim queue As New DataTable("print_queue")
        queue.Columns.Add("record_no", GetType(Integer))
        queue.Columns.Add("company_id", GetType(String))
        queue.Columns.Add("printer", GetType(String))
        queue.Columns.Add("print_status", GetType(String))
        Dim failing As New StandInJob(queue.Rows.Add(41, "1", "P1", "new"), True)
        Dim nextJob As New StandInJob(queue.Rows.Add(42, "1", "P1", "new"), False)
        failing.strCompany_key = "standin-key-1"
        nextJob.strCompany_key = "standin-key-1"

        Dim manager As New Global.dratenex.ThreadedPalletFlagPrintJobManager()
        manager.AddPrintJobToQueue(failing)
        Assert.True(failing.Prepared.Wait(10000))
        Threading.Thread.Sleep(500)
        manager.AddPrintJobToQueue(nextJob)

        Assert.True(nextJob.Printed.Wait(10000), "the printer's queue was not started again")
        WaitFor(Function() Journal(dataFolder).Contains("update_print_job_status"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndTest(server, oldFolder, root)
    End Sub

End Class
