''' <summary>
''' The form of the fensavo_landavia start mode: a main screen that chooses between sending and
''' receiving pallets, and one user control for each. Barcode scans go to the control on show.
''' </summary>
Public Class frmLandavia
    Private WithEvents scanner As FormInputScanner

    Private Sub frmLandavia_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' This mode works on the SF90 pallets: the company is that site's, as the SF90 printout sets it.
        frmSF90_printout.read_ini()
        ' Created here, on the UI thread, whose message loop its keyboard hook listens to.
        scanner = New FormInputScanner
        show_screen(tblpMain)
    End Sub

    Private Sub frmLandavia_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        scanner = Nothing
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        show_screen(ucSend)
    End Sub

    Private Sub btnReceive_Click(sender As Object, e As EventArgs) Handles btnReceive.Click
        show_screen(ucReceive)
    End Sub

    Private Sub uc_ReturnToMainScreen() Handles ucSend.ReturnToMainScreen, ucReceive.ReturnToMainScreen
        show_screen(tblpMain)
    End Sub

    Private Sub show_screen(screen As Control)
        tblpMain.Visible = screen Is tblpMain
        ucSend.Visible = screen Is ucSend
        ucReceive.Visible = screen Is ucReceive
    End Sub

    ''' <summary>
    ''' A scan goes to the control on show; scans while the main screen shows are dropped.
    ''' </summary>
    Private Sub scanner_ScanOccurred(strValue As String) Handles scanner.ScanOccurred
        If InvokeRequired Then
            BeginInvoke(New Action(Of String)(AddressOf scanner_ScanOccurred), strValue)
            Return
        End If
        If ucSend.Visible Then
            ucSend.ScanOccurred(strValue)
        ElseIf ucReceive.Visible Then
            ucReceive.ScanOccurred(strValue)
        End If
    End Sub

    ''' <summary>
    ''' A scan ends with Enter, which must not press the button that has the focus (such as Backa).
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        If keyData = Keys.Enter Then Return True
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
