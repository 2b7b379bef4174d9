Public Class FormInputScanner
    Public ScanTime As Integer = 500
    Public Event ScanOccurred(strValue As String)
    Private WithEvents kbHook As New KeyboardHook
    Dim dtInput_start As Date
    Dim strInput_buffer As String
    Private Sub kbHook_KeyDown(Key As System.Windows.Forms.Keys) Handles kbHook.KeyDown
        If Key = Keys.Enter Then
            Dim dtDiff As TimeSpan = Now() - dtInput_start
            ' Time is measured from the first key to Enter, so a whole scan must finish within
            ' ScanTime ms (500 by default). Slower typing is dropped.
            If dtDiff.TotalMilliseconds < ScanTime Then
                RaiseEvent ScanOccurred(strInput_buffer)
            End If
            strInput_buffer = ""
            dtInput_start = Nothing
        Else
            ' Nothing as a Date means "no input started yet".
            If dtInput_start = Nothing Then
                strInput_buffer = Chr(Key)
                dtInput_start = Now()
            Else
                strInput_buffer &= Chr(Key)
            End If
        End If
    End Sub
End Class
