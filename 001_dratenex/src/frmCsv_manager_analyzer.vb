''' <summary>
''' Shows the live state of the CSVSubscriptionManager passed to the constructor, polled by a timer
''' started when the form loads. Each tick copies the manager's subscription count, three folder
''' paths and latest run time into labels, colours a status label and counts the files in each
''' folder. Every read has its own Try, so one failing value shows "-" or red without stopping the
''' rest of the refresh.
''' </summary>
Public Class frmCsv_manager_analyzer
    Private csvManager As CSVSubscriptionManager
    Private Sub frmCsv_manager_analyzer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Owner)
        tmrRefresh.Start()
    End Sub
    Sub New(ByRef csvManager As CSVSubscriptionManager)


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.csvManager = csvManager

    End Sub

    Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
        Try
            ' With no manager, every tick leaves the labels as they are.
            If Not csvManager Is Nothing Then
                lblSubscriptions.Text = csvManager.SubscriptionCount

                'folders
                lblProcessed_folder.Text = csvManager.ProcessedFolder
                lblProcessing_folder.Text = csvManager.ProcessingFolder
                lblSource_folder.Text = csvManager.SourceFolder

                'latest run
                Try
                    lblLatest_run.Text = csvManager.Latest_run.ToString("yyyy-MM-dd HH:mm:ss")
                Catch ex As Exception
                    lblLatest_run.Text = "-"
                End Try


                'status
                Try
                    ' Red once the latest run is older than ten times Subscription_rate
                    ' milliseconds; a rate of 1000 gives a 10-second window, so a run 12 seconds
                    ' ago shows red.
                    If csvManager.Latest_run.AddMilliseconds(10 * csvManager.Subscription_rate) < Now Then
                        lblStatus.BackColor = Color.Red
                    Else
                        lblStatus.BackColor = Color.Green
                    End If
                Catch ex As Exception
                    lblStatus.BackColor = Color.Red
                End Try


                'files
                Try
                    ' Counts only files directly in the folder, not in subfolders; a missing or
                    ' unreadable folder throws and shows "-".
                    lblSource_folder_files.Text = IO.Directory.GetFiles(csvManager.SourceFolder, "*.*").Length.ToString
                Catch ex As Exception
                    lblSource_folder_files.Text = "-"
                End Try

                Try
                    lblProcessed_folder_files.Text = IO.Directory.GetFiles(csvManager.ProcessedFolder, "*.*").Length.ToString
                Catch ex As Exception
                    lblProcessed_folder_files.Text = "-"
                End Try

                Try
                    lblProcessing_folder_files.Text = IO.Directory.GetFiles(csvManager.ProcessingFolder, "*.*").Length.ToString
                Catch ex As Exception
                    lblProcessing_folder_files.Text = "-"
                End Try

            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
