' Shows one document in either the DevExpress PDF viewer or sscExcelviewer, and lets the user
' page, zoom, pan and print it. setup_component picks the viewer and stores the type in
' shown_document_type, and almost every handler branches on that value. Until setup_component runs
' the type is empty, so only the zoom-out and reset-zoom buttons do anything. PDF printing uploads
' the file's bytes through objws, while spreadsheets print directly. On closing, the form can
' record an acknowledgement through objws, driven by the public hash and identity fields the
' caller fills in.
Imports System.Drawing.Printing
Imports System.IO
Imports dratenex.modStart

Public Class frmDocument_viewer
    ''' <summary>
    ''' Zoom percentage given to the PDF viewer; it starts at 100 and moves by 20 per click, so two
    ''' zoom-in clicks give 140.
    ''' </summary>
    Dim intZoom As Integer = 100
    Dim intLeft As Integer = 0
    Dim intTop As Integer = 0
    ''' <summary>
    ''' Pan direction read by tmrPanorera_Tick: 1 up, 2 right, 3 down, 4 left; 0 or any other value
    ''' makes a tick scroll nothing.
    ''' </summary>
    Dim intPanorera As Integer = 0
    ''' <summary>
    ''' When True, printing asks for a printer and copy count through frmPrint_dialogue; otherwise
    ''' it prints one copy on strPallet_flag_printer.
    ''' </summary>
    Public bolPrompt_for_printer As Boolean = False
    ''' <summary>
    ''' The caller sets both hashes; FormClosing compares them to decide whether to offer an
    ''' acknowledgement.
    ''' </summary>
    Public strOld_hash As String = ""
    Public strNew_hash As String = ""
    ''' <summary>
    ''' Master switch for the acknowledgement prompt in FormClosing; when False the hashes are
    ''' ignored.
    ''' </summary>
    Public bolNotify_on_change As Boolean = False
    ''' <summary>
    ''' These three values are passed unchanged to fensavo_create_document_history when the user
    ''' confirms on close.
    ''' </summary>
    Public strMachine_id As String = ""
    Public strEmployee_number As String = ""
    Public strDocument_type As String = ""
    ''' <summary>
    ''' Holds "pdf" or "xls" as set by setup_component; handlers compare it after UCase, so the
    ''' stored lower case still matches.
    ''' </summary>
    Private Property shown_document_type As String = ""

    ''' <summary>
    ''' The PDF viewer's own scrollbars are hidden, so scrolling happens through the form's page and
    ''' pan buttons. The layout panel keeps the form width and loses 75 pixels of height, e.g. an
    ''' 800x600 form gives an 800x525 panel.
    ''' </summary>
    Private Sub frmDocument_viewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            devPDFDocument_viewer.HorizontalScroll.Visible = False
            devPDFDocument_viewer.VerticalScroll.Visible = False
            TableLayoutPanel1.Size = New Point(Me.Size.Width, Me.Size.Height - 75)

            translate_form()

        Catch ex As Exception

            logg("Error frmDocument_viewer_Load(), " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Captions come from tlFensavo.Tl by numeric id; any failure is swallowed, so the form still
    ''' opens with its designer texts.
    ''' </summary>
    Private Sub translate_form()

        Try

            gpbPrint.Text = tlFensavo.Tl(426)
            gpbPage.Text = tlFensavo.Tl(5194)
            gpbPanorera.Text = tlFensavo.Tl(5195)
            gpbZoom.Text = tlFensavo.Tl(2288)
            btnClose.Text = tlFensavo.Tl(792)

            Me.Text = tlFensavo.Tl(871)


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Builds PrinterSettings first, either from the dialog or from the fixed printer, then routes
    ''' by document type; any exception, including a failed upload, ends in the outer Catch, which
    ''' logs it and shows a message box.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        Dim objPrinterSettings As New System.Drawing.Printing.PrinterSettings
        ' Filled by show_form: element 0 is the printer name and element 2 the copy count.
        Dim arrPrinter(2) As String

        Try

            ' Prompt for which printer to print on
            If bolPrompt_for_printer Then

                Dim objPrint_dialog As New frmPrint_dialogue
                arrPrinter = objPrint_dialog.show_form

                ' A Nothing result or a blank printer name means no printer was chosen, so the
                ' method returns without printing.
                If IsNothing(arrPrinter) Then
                    Exit Sub
                Else
                    If arrPrinter(0) <> "" Then
                        objPrinterSettings.PrinterName = arrPrinter(0)
                        ' CShort throws if element 2 is not numeric; the outer Catch then reports
                        ' it to the user.
                        objPrinterSettings.Copies = CShort(arrPrinter(2))
                    Else
                        Exit Sub
                    End If
                End If

            Else

                objPrinterSettings.PrinterName = strPallet_flag_printer
                objPrinterSettings.Copies = CShort(1)

            End If

            If UCase(shown_document_type) = "PDF" Then

                ' Paired with ResumeLayout in the Finally block, so layout resumes even when the
                ' upload fails.
                devPDFDocument_viewer.SuspendLayout()

                Dim strDocument_path As String = devPDFDocument_viewer.DocumentFilePath
                Dim objDocument_stream As IO.FileStream = Nothing
                Try

                    ' The document is closed before the file is read and reloaded in Finally, so
                    ' the viewer shows the same file again whether or not the upload succeeded.
                    devPDFDocument_viewer.CloseDocument()

                    objDocument_stream = IO.File.Open(strDocument_path, FileMode.Open, FileAccess.Read)
                    ' The upper bound is Length - 1, so a 1000-byte file gives indices 0 to 999;
                    ' an empty file gives an empty array, and the If below skips sending it.
                    Dim documentContent(CInt(objDocument_stream.Length - 1)) As Byte

                    If objDocument_stream.Length > 0 Then

                        objDocument_stream.Read(documentContent, 0, CInt(objDocument_stream.Length))
                        objDocument_stream.Close()

                        ' The service answers with a string; anything other than "OK" (compared
                        ' case-insensitively) becomes a translated exception that the outer Catch
                        ' shows.
                        If UCase(objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, objPrinterSettings.PrinterName, documentContent, strDocument_path, objPrinterSettings.Copies)) <> "OK" Then
                            Throw New Exception(tlFensavo.Tl(3928))
                        Else
                            show_three_second_message(tlFensavo.Tl(1829), Me.Parent)
                        End If

                    End If

                Catch ex As Exception
                    ' Rethrowing lets Finally reload the document before the outer Catch logs and
                    ' reports the error.
                    Throw
                Finally

                    If objDocument_stream IsNot Nothing Then objDocument_stream.Close()
                    devPDFDocument_viewer.LoadDocument(strDocument_path)
                    devPDFDocument_viewer.ResumeLayout()

                End Try

            ElseIf UCase(shown_document_type) = "XLS" Then

                ' Spreadsheets skip the upload and print straight to the chosen printer with its
                ' copy count.
                sscExcelviewer.Print(objPrinterSettings)

            End If

        Catch ex As Exception

            logg("Error btnPrint_Click(), " & ex.Message)

            MsgBox(tlFensavo.Tl(6249) & vbNewLine & ex.Message, vbCritical, StrApp)

        End Try

    End Sub

    ''' <summary>
    ''' For a PDF this runs the viewer's previous-page command. SendKeys goes to the focused
    ''' control, so the spreadsheet viewer is focused first and then sent Page Up.
    ''' </summary>
    Private Sub btnPage_previous_Click(sender As Object, e As EventArgs) Handles btnPage_previous.Click


        If UCase(shown_document_type) = "PDF" Then

            Try

                Dim objPdfPreviousPageCommand As New DevExpress.XtraPdfViewer.Commands.PdfPreviousPageCommand(devPDFDocument_viewer)
                objPdfPreviousPageCommand.Execute()

            Catch ex As Exception

                logg("Error btnPage_previous_Click(), " & ex.Message)

            End Try
        ElseIf UCase(shown_document_type) = "XLS" Then

            Try

                sscExcelviewer.Focus()
                SendKeys.Send("{PGUP}")

            Catch ex As Exception

                logg("Error btnPage_previous_Click() (Excel-component), trying to send keystroke {LEFT}, message : " & ex.Message)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Same pattern as previous page, but the spreadsheet branch has no Try, so a SendKeys failure
    ''' is not logged here.
    ''' </summary>
    Private Sub btnPage_next_Click(sender As Object, e As EventArgs) Handles btnPage_next.Click


        If UCase(shown_document_type) = "PDF" Then

            Try

                Dim objPdfNextPageCommand As New DevExpress.XtraPdfViewer.Commands.PdfNextPageCommand(devPDFDocument_viewer)
                objPdfNextPageCommand.Execute()

            Catch ex As Exception

                logg("Error btnPage_next_Click(), " & ex.Message)

            End Try
        ElseIf UCase(shown_document_type) = "XLS" Then

            sscExcelviewer.Focus()
            SendKeys.Send("{PGDN}")

        End If

    End Sub

    ''' <summary>
    ''' Jumps to the last PDF page by setting the current page to the page count, e.g. 12 pages
    ''' gives page 12. Spreadsheets get Ctrl+End, and DoEvents lets the queued keystroke be
    ''' processed before the handler returns.
    ''' </summary>
    Private Sub btnPage_last_Click(sender As Object, e As EventArgs) Handles btnPage_last.Click

        If UCase(shown_document_type) = "PDF" Then

            Try

                Dim intPageCount As Integer

                intPageCount = devPDFDocument_viewer.PageCount
                devPDFDocument_viewer.CurrentPageNumber = intPageCount

            Catch ex As Exception

                logg("Error btnPage_last_Click(), " & ex.Message)

            End Try
        ElseIf UCase(shown_document_type) = "XLS" Then

            sscExcelviewer.Focus()
            SendKeys.Send("^{END}")
            Application.DoEvents()

        End If


    End Sub

    ''' <summary>
    ''' Goes to PDF page 1 or sends Ctrl+Home to the spreadsheet, using the same DoEvents step as
    ''' the last-page button.
    ''' </summary>
    Private Sub btnPage_first_Click(sender As Object, e As EventArgs) Handles btnPage_first.Click


        If UCase(shown_document_type) = "PDF" Then

            Try

                devPDFDocument_viewer.CurrentPageNumber = 1

            Catch ex As Exception

                logg("Error btnPage_first_Click(), " & ex.Message)

            End Try
        ElseIf UCase(shown_document_type) = "XLS" Then

            sscExcelviewer.Focus()
            SendKeys.Send("^{HOME}")
            Application.DoEvents()

        End If


    End Sub

    ''' <summary>
    ''' PDF zoom rises by 20 points; for a spreadsheet the button instead sends five Left keystrokes
    ''' to the focused viewer.
    ''' </summary>
    Private Sub btnZoom_big_Click(sender As Object, e As EventArgs) Handles btnZoom_big.Click

        If UCase(shown_document_type) = "PDF" Then

            Try

                intZoom += 20
                devPDFDocument_viewer.ZoomFactor = intZoom

            Catch ex As Exception

                logg("Error btnZoom_big_Click(), " & ex.Message)

            End Try
        ElseIf UCase(shown_document_type) = "XLS" Then

            sscExcelviewer.Focus()
            SendKeys.Send("{LEFT}")
            SendKeys.Send("{LEFT}")
            SendKeys.Send("{LEFT}")
            SendKeys.Send("{LEFT}")
            SendKeys.Send("{LEFT}")

        End If

    End Sub

    ''' <summary>
    ''' Runs regardless of shown_document_type and lowers the PDF zoom by 20, e.g. from 100 to 80.
    ''' </summary>
    Private Sub btnZoom_small_Click(sender As Object, e As EventArgs) Handles btnZoom_small.Click

        Try

            intZoom -= 20
            devPDFDocument_viewer.ZoomFactor = intZoom

        Catch ex As Exception

            logg("Error btnZoom_small_Click(), " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so the acknowledgement prompt runs before Dispose.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Resets both the stored factor and the viewer to 100 percent, so later zoom steps count from
    ''' 100 again.
    ''' </summary>
    Private Sub btnDefault_zoom_Click(sender As Object, e As EventArgs) Handles btnDefault_zoom.Click

        Try

            intZoom = 100
            devPDFDocument_viewer.ZoomFactor = intZoom

        Catch ex As Exception

            logg("Error btnDefault_zoom_Click(), " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Each tick scrolls the PDF viewer 20 units vertically or 200 horizontally, whatever the
    ''' document type. Toggling Enabled restarts the countdown at 250 ms, so a held button scrolls
    ''' first after 150 ms and then every 250 ms.
    ''' </summary>
    Private Sub tmrPanorera_Tick(sender As Object, e As EventArgs) Handles tmrPanorera.Tick

        Try

            Select Case intPanorera
                Case 1
                    intTop = intTop - 20
                    devPDFDocument_viewer.ScrollVertical(-20)
                Case 2
                    intLeft = intLeft + 20
                    devPDFDocument_viewer.ScrollHorizontal(200)
                Case 3
                    intTop = intTop + 20
                    devPDFDocument_viewer.ScrollVertical(20)
                Case 4
                    intLeft = intLeft - 20
                    devPDFDocument_viewer.ScrollHorizontal(-200)
            End Select

            tmrPanorera.Enabled = False
            tmrPanorera.Interval = 250
            tmrPanorera.Enabled = True

        Catch ex As Exception

            logg("Error tmrPanorera_Tick(), " & ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Each pan button's MouseDown sets its direction code and starts the timer with the shorter
    ''' first delay; the right, down and left handlers below follow the same pattern.
    ''' </summary>
    Private Sub btnP_up_MouseDown(sender As Object, e As MouseEventArgs) Handles btnP_up.MouseDown

        Try

            intPanorera = 1
            tmrPanorera.Interval = 150
            tmrPanorera.Enabled = True

        Catch ex As Exception

            logg("Error btnP_up_MouseDown(), " & ex.Message)

        End Try


    End Sub

    Private Sub btnP_right_MouseDown(sender As Object, e As MouseEventArgs) Handles btnP_right.MouseDown

        Try

            intPanorera = 2
            tmrPanorera.Interval = 150
            tmrPanorera.Enabled = True

        Catch ex As Exception

            logg("Error btnP_right_MouseDown(), " & ex.Message)

        End Try


    End Sub

    Private Sub btnP_down_MouseDown(sender As Object, e As MouseEventArgs) Handles btnP_down.MouseDown

        Try

            intPanorera = 3
            tmrPanorera.Interval = 150
            tmrPanorera.Enabled = True

        Catch ex As Exception

            logg("Error btnP_down_MouseDown(), " & ex.Message)

        End Try


    End Sub

    Private Sub btnP_left_MouseDown(sender As Object, e As MouseEventArgs) Handles btnP_left.MouseDown

        Try

            intPanorera = 4
            tmrPanorera.Interval = 150
            tmrPanorera.Enabled = True

        Catch ex As Exception

            logg("Error btnP_left_MouseDown(), " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Releasing any pan button just stops the timer; intPanorera keeps its value until the next
    ''' MouseDown overwrites it.
    ''' </summary>
    Private Sub btnP_up_MouseUp(sender As Object, e As MouseEventArgs) Handles btnP_up.MouseUp

        Try

            tmrPanorera.Enabled = False

        Catch ex As Exception

            logg("Error btnP_up_MouseUp(), " & ex.Message)

        End Try

    End Sub

    Private Sub btnP_right_MouseUp(sender As Object, e As MouseEventArgs) Handles btnP_right.MouseUp

        Try

            tmrPanorera.Enabled = False

        Catch ex As Exception

            logg("Error btnP_right_MouseUp(), " & ex.Message)

        End Try

    End Sub

    Private Sub btnP_down_MouseUp(sender As Object, e As MouseEventArgs) Handles btnP_down.MouseUp

        Try

            tmrPanorera.Enabled = False

        Catch ex As Exception

            logg("Error btnP_down_MouseUp(), " & ex.Message)

        End Try

    End Sub

    Private Sub btnP_left_MouseUp(sender As Object, e As MouseEventArgs) Handles btnP_left.MouseUp

        Try

            tmrPanorera.Enabled = False

        Catch ex As Exception

            logg("Error btnP_left_MouseUp(), " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Click fires after MouseUp, so every press adds one more step on top of any timer scrolling;
    ''' the PDF step matches the timer's 200.
    ''' </summary>
    Private Sub btnP_right_Click(sender As Object, e As EventArgs) Handles btnP_right.Click


        If UCase(shown_document_type) = "PDF" Then
            devPDFDocument_viewer.ScrollHorizontal(200)
        ElseIf UCase(shown_document_type) = "XLS" Then
            sscExcelviewer.Focus()
            SendKeys.Send("{RIGHT}")
        End If

    End Sub

    Private Sub PdfNextPageBarItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    ''' <summary>
    ''' A single PDF step of 20 units, matching the timer, or one Up arrow sent to the focused
    ''' spreadsheet.
    ''' </summary>
    Private Sub btnP_up_Click(sender As Object, e As EventArgs) Handles btnP_up.Click

        Try

            If UCase(shown_document_type) = "PDF" Then
                devPDFDocument_viewer.ScrollVertical(-20)
            ElseIf UCase(shown_document_type) = "XLS" Then
                sscExcelviewer.Focus()
                SendKeys.Send("{UP}")
            End If

        Catch ex As Exception
            logg("Exception occurred in btnP_up_Click, message : " & ex.Message)
        End Try

    End Sub

    Private Sub devPDFDocument_viewer_Scroll(sender As Object, e As ScrollEventArgs) Handles devPDFDocument_viewer.Scroll

    End Sub

    ''' <summary>
    ''' A single PDF step down of 20 units, or one Down arrow sent to the focused spreadsheet.
    ''' </summary>
    Private Sub btnP_down_Click(sender As Object, e As EventArgs) Handles btnP_down.Click

        Try

            If UCase(shown_document_type) = "PDF" Then

                devPDFDocument_viewer.ScrollVertical(20)

            ElseIf UCase(shown_document_type) = "XLS" Then

                sscExcelviewer.Focus()
                SendKeys.Send("{DOWN}")

            End If

        Catch ex As Exception

            logg("Exception occurred in btnP_down_Click, message : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' A single PDF step of 200 units to the left, or one Left arrow sent to the focused
    ''' spreadsheet.
    ''' </summary>
    Private Sub btnP_left_Click(sender As Object, e As EventArgs) Handles btnP_left.Click

        Try

            If UCase(shown_document_type) = "PDF" Then

                devPDFDocument_viewer.ScrollHorizontal(-200)

            ElseIf UCase(shown_document_type) = "XLS" Then

                sscExcelviewer.Focus()
                SendKeys.Send("{LEFT}")

            End If

        Catch ex As Exception

            logg("Errors occurred in btnP_left_Click, message : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The prompt appears only when notification is on and the hashes differ or no old hash exists,
    ''' e.g. an old hash of "" always prompts. On Yes, the new hash and the PDF viewer's file path
    ''' are recorded, and a False result shows a warning for 5000 ms. Errors are logged, and the
    ''' close is never cancelled.
    ''' </summary>
    Private Sub frmDocument_viewer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try

            If bolNotify_on_change AndAlso (strOld_hash <> strNew_hash Or String.IsNullOrEmpty(strOld_hash)) Then

                If YesNoPromptTouch("Vill du kvittera dokumentet?", "Kvittera dokument", "") Then
                    If Not objws.fensavo_create_document_history(StrCompany_id, StrCompany_key, strMachine_id, strEmployee_number, strDocument_type, strNew_hash, devPDFDocument_viewer.DocumentFilePath) Then
                        JalvonorBoxTouch("Misslyckades med att kvittera dokumentet.", frmJalvonorBoxTouch.Type.Warning, "Kvittera dokument", 5000, Me)
                    End If
                End If

            End If

        Catch ex As Exception

            logg("Exception in frmDocument_viewer - FormClosing, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' The check is a case-sensitive Contains, so "xls" and "xlsx" choose the spreadsheet viewer,
    ''' while any other text chooses the PDF viewer. A Nothing argument throws inside the Try, which
    ''' is swallowed and leaves the previous type in place.
    ''' </summary>
    Public Sub setup_component(strType As String)
        Try
            If strType.Contains("xls") Then

                sscExcelviewer.Visible = True
                sscExcelviewer.Dock = DockStyle.Fill
                devPDFDocument_viewer.Visible = False

                shown_document_type = "xls"

            Else

                sscExcelviewer.Visible = False
                devPDFDocument_viewer.Dock = DockStyle.Fill
                devPDFDocument_viewer.Visible = True

                shown_document_type = "pdf"

            End If

        Catch ex As Exception
        End Try
    End Sub

End Class
