' Waits for a scanner to drop a PDF into a given folder, previews it and hands the accepted file
' back to the caller. The start button empties the folder of PDFs, stamps the start time and
' enables a polling timer. Each tick either loads the first PDF found into the viewer and reads
' its bytes, or re-arms the timer until the scan window has passed. Closing asks the user to
' confirm cancelling or accepting, and FormClosing discards the bytes unless the scan was
' accepted, so a caller reads FoundFile after the form has closed.
Imports System.IO

Public Class frmInternal_activities_scan_folder
    Private strScan_folder As String
    Private dtStart_scan As Date

    ''' <summary>
    ''' Length of the polling window in seconds, measured from dtStart_scan.
    ''' </summary>
    Private intScan_duration As Integer = 120

    Private strFound_file_path As String
    Private byteFound_file As Byte()
    ''' <summary>
    ''' Set only when the user confirms the scanned file in btnClose_Click; FormClosing uses it to
    ''' decide whether byteFound_file survives.
    ''' </summary>
    Private blnScan_accepted As Boolean = False

    Public ReadOnly Property FoundFilePath As String
        Get
            Return strFound_file_path
        End Get
    End Property
    ''' <summary>
    ''' Holds bytes only after an accepted scan once the form has closed; FoundFilePath is not
    ''' cleared the same way.
    ''' </summary>
    Public ReadOnly Property FoundFile As Byte()
        Get
            Return byteFound_file
        End Get
    End Property

    Private Sub frmInternal_activities_scan_folder_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = tlFensavo.Tl(4302)
        CenterForm(Me, Me.Owner)
    End Sub

    Public Sub New(ByVal strScan_folder As String)
        InitializeComponent()

        Me.strScan_folder = strScan_folder
    End Sub

    Private Sub StartScan()
        ' Releases any previewed file before the folder's PDFs are deleted below.
        pdfViewer.CloseDocument()

        Dim blnFound_folder As Boolean

        Try
            blnFound_folder = My.Computer.FileSystem.DirectoryExists(strScan_folder)
        Catch ex As Exception
            blnFound_folder = False
        End Try

        If blnFound_folder = False Then
            JalvonorBoxTouch(tlFensavo.Tl(4301) & " " & strScan_folder, frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(4302), -1, Nothing)
            Exit Sub
        End If

        Dim blnScan_folder_empty As Boolean = True

        Try
            Dim astrFile_names() As String
            ' Old PDFs are removed so that the first PDF a tick finds is the new scan.
            astrFile_names = Directory.GetFiles(strScan_folder, "*.pdf", SearchOption.TopDirectoryOnly)
            For Each strFile_name As String In astrFile_names
                File.Delete(strFile_name)
            Next
        Catch ex As Exception
            logg("Exception in frminternal_activities_scan_folder - StartScan, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' One failed delete stops the loop, so later files may also remain.
            blnScan_folder_empty = False
        End Try

        If blnScan_folder_empty = False Then
            Dim blnContinue As Boolean = YesNoPromptTouch("Lyckades ej ta bort alla filer i " & strScan_folder & ". Dessa filer kan störa vid skanningen." & vbNewLine &
                                                          "Vill du fortsätta med skanning ändå?", tlFensavo.Tl(4302), "", "")
            If blnContinue = False Then
                Exit Sub
            End If
        End If

        btnStart_scan.Enabled = False
        ' Polling starts before the previous result is cleared, but a tick cannot run until this
        ' handler returns.
        tmrScanner.Enabled = True

        strFound_file_path = Nothing
        byteFound_file = Nothing

        ' The timeout check in the tick adds intScan_duration to this value.
        dtStart_scan = Now
    End Sub
    Private Sub StopScan()
        btnStart_scan.Enabled = True
        tmrScanner.Enabled = False

        ' Resetting to Nothing makes the timeout check false, so a stray tick would not re-arm the
        ' timer.
        dtStart_scan = Nothing
    End Sub

    Private Sub tmScanner_Tick(sender As Object, e As EventArgs) Handles tmrScanner.Tick
        ' The timer is disabled while the tick works, so a slow load cannot overlap the next tick;
        ' each branch below decides whether it restarts.
        tmrScanner.Enabled = False

        Dim blnSuccess As Boolean = False

        Try
            Dim staFile_names() As String
            staFile_names = Directory.GetFiles(strScan_folder, "*.pdf", SearchOption.TopDirectoryOnly)
            If staFile_names.Length > 0 Then
                pdfViewer.CloseDocument()
                ' Only the first entry returned by GetFiles is used; any other PDFs are ignored.
                pdfViewer.LoadDocument(staFile_names(0))
                pdfViewer.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible

                strFound_file_path = staFile_names(0)
                byteFound_file = My.Computer.FileSystem.ReadAllBytes(staFile_names(0))

                blnSuccess = True
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_scan_folder - tmrScanner_tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        If blnSuccess = False Then
            ' Example: a start at 10:00:00 keeps polling while the current time is at or before
            ' 10:02:00; after that the start button is re-enabled without a file.
            If dtStart_scan <> Nothing AndAlso dtStart_scan.AddSeconds(intScan_duration) >= Now Then
                'not yet timeout
                tmrScanner.Enabled = True
            Else
                'Timeout reached
                tmrScanner.Enabled = False
                btnStart_scan.Enabled = True
            End If
        Else
            StopScan()
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' A running timer means no file has been found yet, so cancelling simply discards any
        ' bytes.
        If tmrScanner.Enabled Then
            Dim blnCancel As Boolean = YesNoPromptTouch("Skanning pågår. Är du säker på att du vill avbryta?", tlFensavo.Tl(4302), "", "")
            If blnCancel Then
                byteFound_file = Nothing
                Me.Close()
                Exit Sub
            End If
        ElseIf byteFound_file IsNot Nothing Then

            ' A found file must be accepted or explicitly discarded; answering no to both prompts
            ' keeps the form open.
            Dim blnCorrect_file As Boolean = YesNoPromptTouch("Är den skannade filen okej?", tlFensavo.Tl(4302), "", "")
            If blnCorrect_file Then
                blnScan_accepted = True
                Me.Close()
                Exit Sub
            Else
                Dim blnRemove_file As Boolean = YesNoPromptTouch("Vill du kassera den skannade filen och avbryta skanningen?", tlFensavo.Tl(4302), "", "")
                If blnRemove_file Then
                    byteFound_file = Nothing
                    Me.Close()
                    Exit Sub
                End If
            End If
        Else
            byteFound_file = Nothing
            Me.Close()
        End If
    End Sub

    Private Sub btnStart_scan_Click(sender As Object, e As EventArgs) Handles btnStart_scan.Click
        StartScan()
    End Sub

    Private Sub frmInternal_activities_scan_folder_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Covers closing by any route, such as the window's close box, so unaccepted bytes never
        ' reach the caller.
        If blnScan_accepted = False Then
            byteFound_file = Nothing
        End If

        Try
            pdfViewer.CloseDocument()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_scan_folder - FormClosing, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
