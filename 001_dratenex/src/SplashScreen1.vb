Public NotInheritable Class SplashScreen1

    Private fileCleaner As FileCleaner

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        System.Windows.Forms.Application.DoEvents()
        Version.Text = modStart.StrVersion

        Copyright.Text = "Copyright Evrovo IT-Konsult AB"

        ' Clean any tempfiles
        fileCleaner = New FileCleaner
        fileCleaner.Clean()

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Public Delegate Sub set_textCallback(ByVal strText As String)
    Public Sub set_splash_screen_text(ByVal strText As String)

        modStart.StrStartupMessage = strText

        ' Calls from a thread other than the UI thread are sent back through Invoke to this same
        ' method, so the label is only changed on the UI thread. The shared startup message is
        ' written before this check, so it is updated even on the calling thread.
        If Me.Copyright.InvokeRequired Then
            Me.Invoke(New set_textCallback(AddressOf set_splash_screen_text), strText)
        Else
            Me.Copyright.Text = "Copyright Evrovo IT-Konsult AB" + Microsoft.VisualBasic.vbCrLf + strText
            Me.Copyright.Refresh()
            Application.DoEvents()
        End If

    End Sub

    Public Sub kill_me()

        Try

            Me.Dispose()
            Me.Close()

        Catch ex As Exception
            Call logg("Exception in Splashscreen1.kill_me, message : " + ex.Message)
        End Try


    End Sub

End Class
