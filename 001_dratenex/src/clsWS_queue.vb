' Runs queued web-service write jobs on a background thread and retries failures. add_call pushes
' a Webservice_Write into a SingleQueue capped at 1000. A timer firing every 3 seconds starts a
' worker thread whenever none is alive, and each worker pops and executes one job, then ends.
' Failed jobs go back into the queue while their TTL allows.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO.Compression

Public Class clsWS_queue

    Private sqWebservice_queue As New SingleQueue(Of Webservice_Write)


    Private WithEvents tmrKeep_alive As New System.Timers.Timer
    Private bgwProcess_queue As Threading.Thread

    Public Sub add_call(ws_func As Webservice_Write)
        Try
            sqWebservice_queue.addValue(ws_func)

        Catch ex As Exception
            logg("Errors occurred in clsWS_queue, add_call, message : " & ex.Message)
        End Try
    End Sub

    Public Sub New()

        Try
            sqWebservice_queue.MaxSize = 1000
            tmrKeep_alive.Interval = 3000
            tmrKeep_alive.Enabled = True
        Catch ex As Exception
            logg("Errors occurred in clsWs_queue, message : " & ex.Message)

        End Try

    End Sub

    Private Sub tmrKeep_alive_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrKeep_alive.Elapsed
        Try
            ' A new worker starts only when there is none yet or the previous one has finished.
            If Not IsNothing(bgwProcess_queue) Then
                If Not bgwProcess_queue.IsAlive Then
                    bgwProcess_queue = New Threading.Thread(AddressOf bgwProcess_queue_DoWork)
                    bgwProcess_queue.IsBackground = True
                    bgwProcess_queue.Start()
                End If
            Else
                bgwProcess_queue = New Threading.Thread(AddressOf bgwProcess_queue_DoWork)
                bgwProcess_queue.IsBackground = True
                bgwProcess_queue.Start()
            End If
        Catch ex As Exception
            logg("Errors occurred in clsWS_queue, tmrKeep_alive_Tick, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Handles a single job per call and then returns, so the pace of processing is set by the
    ''' 3-second timer rather than by a loop.
    ''' </summary>
    Private Sub bgwProcess_queue_DoWork()

        Try

            Dim err_occured As Boolean = False
            If sqWebservice_queue Is Nothing = False Then
                Dim ws_job As Webservice_Write = sqWebservice_queue.Pop
                If IsNothing(ws_job) Then
                    Threading.Thread.Sleep(50)

                Else
                    ' TTL is tested as a Boolean, so a job whose TTL is 0 is popped and dropped
                    ' without running.
                    If ws_job.TTL Then
                        Try

                            If Not ws_job.TTL = Webservice_Write.NoTTL Then
                                ws_job.TTL -= 1

                            End If
                            logg(ws_job.ToString())
                            ws_job.Execute()

                        Catch ex As Exception
                            err_occured = True
                            logg("Errors occurred in clsWS_queue, bgwProcess_queue_DoWork, Execute, message : " & ex.Message)
                        End Try

                        ' Requeued after a failed result or an exception while attempts remain.
                        ' Example, if 3 is not NoTTL: a job with TTL 3 runs with 2 left, then 1
                        ' left, and is requeued after each failure; it then runs at 0 and is not
                        ' requeued, three attempts in all.
                        If (ws_job.Success = False Or err_occured = True) AndAlso (ws_job.TTL = Webservice_Write.NoTTL Or ws_job.TTL > 0) Then
                            sqWebservice_queue.addValue(ws_job)
                        End If

                        If err_occured Then
                            Threading.Thread.Sleep(1000)
                        Else
                            Threading.Thread.Sleep(10)

                        End If
                    End If
                End If
            End If


        Catch ex As Exception
            logg("Exception in clsWs_queue - bgwProcess_queue_DoWork, message: " & ex.Message)
        End Try


    End Sub


End Class
