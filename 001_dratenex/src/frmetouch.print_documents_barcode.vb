' Prints documents from the operator document list, sends files to remote print jobs, checks EAN
' barcodes for the current work order and sorts planned orders by part number. print_document and
' the two print buttons choose a printer from the special function flags, in this order: the
' pallet flag printer, a printer from the print dialogue, or the system default. Both buttons read
' paths from arrDocument by the lstDocument index, so the array and the list must stay in the same
' order. EAN checking is a loop between tmrBarCode_Tick, which polls the verified status every 15
' seconds and opens frmBarcode_Verification, and barCode_verification_menu_Click, which clears
' that status and sets the interval to one second so the next tick comes soon. bolfrmEANisLoaded
' is shared by both so that only one verification dialogue is open at a time.
Imports System.IO
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Sort direction, "asc" or "desc", set by the part number header click; the ERP system decides
    ''' which direction comes first.
    ''' </summary>
    Dim strAscDesc As String
    ''' <summary>
    ''' True only while frmBarcode_Verification is shown modally; the timer tick and the menu click
    ''' both check it before opening or resetting anything.
    ''' </summary>
    Dim bolfrmEANisLoaded As Boolean
    ''' <summary>
    ''' Each of these status strings is compared with "active" below: 111 blocks part-number
    ''' sorting, 229 forces the system default printer, 366 sends prints to the file archive service
    ''' and 401 is passed to the verification form as a Boolean.
    ''' </summary>
    Dim special_function111_status As String
    Dim special_function229_status As String
    Dim special_function366_status As String
    Dim special_function401_status As String
    ''' <summary>
    ''' Set to "partno" when the part number header is clicked.
    ''' </summary>
    Dim strPlannedOrderSorting As String


    ''' <summary>
    ''' Reads the whole file into memory and sends the bytes to fensavo_save_generic_print_job.
    ''' Returns False if the dialogue is cancelled, no printer is chosen, the file is missing or the
    ''' service does not answer OK. Returns True for a zero-length file, even though no job is sent.
    ''' </summary>
    Public Function print_document(strPath As String, Optional bolUse_pallet_flag_printer As Boolean = True, Optional copies As Integer = 1) As Boolean
        Dim bolReturn As Boolean = False
        Dim strActive_printer As String
        Dim file_data() As String
        ' Only index 0 (printer) and index 2 (copies) are read. The array is replaced by whatever
        ' the dialogue returns.
        ReDim file_data(3)

        Try
            If File.Exists(strPath) = True Then

                ' The stream is opened before the printer is chosen, so each early return below
                ' closes it itself.
                Dim fs As FileStream = File.Open(strPath, FileMode.Open, FileAccess.Read)
                ' The buffer is sized to the file length; for an empty file the upper bound is -1,
                ' which gives an empty array.
                Dim filebyte(fs.Length - 1) As Byte

                ' An empty 108 status means no dialogue: the pallet flag printer and the copies
                ' argument from the caller are used.
                If special_function108_status = "" Then
                    strActive_printer = strPallet_flag_printer
                Else
                    ' The dialogue returns Nothing on cancel; otherwise a string array holding the
                    ' printer and the copies.
                    file_data = (New frmPrint_dialogue With {.file_list = get_document_ds()}).show_form()

                    If IsNothing(file_data) Then
                        fs.Close()
                        Return False
                    Else
                        If file_data(0) <> "" Then
                            strActive_printer = file_data(0)
                            ' The dialogue's copies value replaces the argument: "3" gives 3,
                            ' while an empty or non-numeric value gives 1.
                            copies = If(IsNumeric(file_data(2)), CInt(file_data(2)), 1)
                        Else
                            fs.Close()
                            Return False
                        End If
                    End If
                End If
                If fs.Length > 0 Then
                    ' One Read call for the full length, then the stream is closed before the web
                    ' service call.
                    fs.Read(filebyte, 0, fs.Length)
                    fs.Close()

                    ' The reply is upper-cased, so "ok" also counts. Any other reply is thrown,
                    ' then logged and turned into False by the Catch.
                    If UCase(objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, strActive_printer, filebyte, strPath, copies)) <> "OK" Then
                        Throw New Exception(tlFensavo.Tl(3928)) 'Print jobb ej utfört!
                    End If
                Else
                    fs.Close()
                End If
            Else
                ' The user sees the message, and the throw sends the path to the log through the
                ' Catch.
                MsgBox(tlFensavo.Tl(1071) & ", " & tlFensavo.Tl(3924), MsgBoxStyle.Exclamation, StrApp)
                Throw New Exception(tlFensavo.Tl(1071) & ", " & tlFensavo.Tl(3924) & "[" & strPath & "]")
            End If
            ' Also reached for an empty file, where nothing was sent.
            bolReturn = True
        Catch ex As Exception
            logg("Errors occurred in print_document, message : " & ex.Message,,,)
            bolReturn = False
        End Try
        Return bolReturn
    End Function
    ''' <summary>
    ''' Runs in independent Try blocks. A failure in type validation or printer assignment is only
    ''' logged and printing continues. The archive route (366) ends the click. Otherwise the 118
    ''' status chooses between print_document_eTouch and local printing: PDF viewer, shortcut launch
    ''' or shell PrintTo.
    ''' </summary>
    Private Sub btnPrintMarkedDocument_Click(sender As Object, e As EventArgs) Handles btnPrintMarkedDocument.Click
        Dim strExtension As String
        Dim bolDocumentIsOpen As Boolean
        Dim objStream As System.IO.MemoryStream
        Dim filByte As Byte()
        Dim strSelectedDocument As String
        Dim intSelectedIndex As Integer
        Dim strTarget As String
        Dim file_data() As String
        ReDim file_data(2)
        strTarget = ""
        ' The list text is used only to test whether something is selected; the real path comes
        ' from arrDocument at the same index.
        strSelectedDocument = lstDocument.Text
        intSelectedIndex = lstDocument.SelectedIndex

        If strSelectedDocument <> "" Then
            strSelectedDocument = arrDocument(intSelectedIndex)
        Else
            show_three_second_message(tlFensavo.Tl(6826), Me.ParentForm)
            Exit Sub
        End If

        Try
            ' If isvalid_document_type throws, the exception is logged and both the type check and
            ' the http check are skipped, so printing goes on.
            If isvalid_document_type(arrDocument(intSelectedIndex)) = False Then
                show_three_second_message(tlFensavo.Tl(6000), Me.ParentForm)
                Exit Sub
            Else
                If strSelectedDocument.StartsWith("http") = True Then
                    show_three_second_message(tlFensavo.Tl(5112), Me)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            logg("Exception in btnPrintMarkedDocument, trying to determine allowed filetype, message : " & ex.Message,,,)
        End Try

        Try

            'Se till att rätt printer används oavsett inställning på verktyget.
            Dim new_figure As New System.Drawing.Printing.PrinterSettings
            If special_function229_status = "active" Then ' kräver att filen som ska skrivas ut är en PDF.
                document_printer = new_figure.PrinterName
            End If

        Catch ex As Exception
            logg("Exception in btnPrintMarkedDocument, trying to assign printername, message : " & ex.Message,,,)
        End Try

        Try
            ' If building or executing the archive call throws, the Catch only logs it and the
            ' code falls through to local printing. A completed call always ends the click,
            ' whether it succeeded or failed.
            If special_function366_status = "active" Then
                Dim file_archive As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_file_archive)
                file_archive.AddValue("username", strMachine_id)
                file_archive.AddValue("feature", "print")
                file_archive.AddValue("source", "file_archive")
                ' An empty document_printer falls back to the pallet flag printer; the same
                ' fallback is used in both print buttons.
                file_archive.AddValue("printer", IIf(document_printer <> "", document_printer, strPallet_flag_printer))
                file_archive.AddValue("filename", strSelectedDocument)
                file_archive.AddValue("path", Path.GetDirectoryName(strSelectedDocument))
                Dim result As FensavoReturnData = file_archive.Execute()
                ' A call_code of 0 shows the success text; any other code shows the failure text.
                If result.call_code = 0 Then
                    show_three_second_message(tlFensavo.Tl(5438), Me.ParentForm)
                Else
                    show_three_second_message(tlFensavo.Tl(6823), Me.ParentForm)
                End If
                Exit Sub
            End If

        Catch ex As Exception
            logg("Exception in btnPrintMarkedDocument, trying to print via SF366, message : " & ex.Message,,,)
        End Try


        Try
            If strSelectedDocument <> "" Then

                Dim newFigure As New System.Drawing.Printing.PrinterSettings

                If special_function229_status = "active" Then ' kräver att filen som ska skrivas ut är en PDF.
                    document_printer = newFigure.PrinterName
                End If

                ' With 316 active the document bytes are downloaded; otherwise filByte stays
                ' Nothing and the file is read from disk.
                If special_function316_status = "active" Then
                    filByte = DownloadDocument(strSelectedDocument)
                End If

                ' An empty 118 status always ends the click here. This path needs the file on disk
                ' even when downloaded bytes exist.
                If special_function118_status = "" Then

                    If File.Exists(strSelectedDocument) Then
                        If print_document_eTouch(strSelectedDocument, IIf(document_printer <> "", document_printer, strPallet_flag_printer),, False, filByte) = True Then

                            show_three_second_message(tlFensavo.Tl(1829), Me.ParentForm)
                        End If
                    Else
                        show_three_second_message(tlFensavo.Tl(1071) & ", " & tlFensavo.Tl(3924), Me.ParentForm)
                    End If

                    Exit Sub
                End If

                ' From here the 118 status is not empty; either a file on disk or downloaded bytes
                ' is enough.
                If File.Exists(strSelectedDocument) = True OrElse Not filByte Is Nothing Then

                    ' Takes the last four characters: for "C:\a\b.pdf" (length 10), Mid from
                    ' position 7 gives ".pdf". The comparison is case-sensitive, so ".PDF" goes to
                    ' the PrintTo branch.
                    strExtension = Mid(strSelectedDocument, Len(strSelectedDocument) - 3, 4)

                    If strExtension = ".pdf" Then

                        Try

                            ' Only "active" opens the dialogue; any other non-empty 118 value
                            ' keeps the default printer in newFigure.
                            If special_function118_status = "active" Then
                                file_data = (New frmPrint_dialogue With {.file_list = get_document_ds()}).show_form()
                                If IsNothing(file_data) Then
                                    Exit Sub
                                End If

                                If file_data(0) <> "" Then
                                    newFigure.PrinterName = file_data(0)
                                    ' The copies string is converted to the Copies property on
                                    ' assignment. A non-numeric value throws, and the inner Catch
                                    ' shows the print error box.
                                    newFigure.Copies = file_data(2)
                                Else
                                    Exit Sub
                                End If
                            End If

                            ' Wraps the system printer settings for the DevExpress PDF printer,
                            ' with automatic orientation per page and 600 DPI output.
                            Dim pdfp As New DevExpress.Pdf.PdfPrinterSettings(newFigure)
                            pdfp.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
                            pdfp.PrintingDpi = 600

                            ' Downloaded bytes are used first; the path on disk is loaded only
                            ' when nothing was downloaded.
                            If IsNothing(filByte) Then
                                dxpPDF_viewer.LoadDocument(strSelectedDocument)
                            Else
                                ' objStream is disposed in the outer Finally, even if printing
                                ' throws.
                                objStream = New MemoryStream()
                                objStream.Write(filByte, 0, filByte.Length)
                                dxpPDF_viewer.LoadDocument(objStream)
                            End If

                            dxpPDF_viewer.Print(pdfp)
                            dxpPDF_viewer.CloseDocument()

                        Catch ex As Exception
                            MsgBox(tlFensavo.Tl(1353) & tlFensavo.Tl(1354), MsgBoxStyle.Critical, tlFensavo.Tl(1071))
                        End Try
                        Exit Sub
                    ElseIf strExtension = ".lnk" Then
                        If File.Exists(strSelectedDocument) Then

                            Dim WshShell As New IWshRuntimeLibrary.WshShellClass

                            Dim path = CType(WshShell.CreateShortcut(strSelectedDocument), IWshRuntimeLibrary.IWshShortcut)
                            strTarget = path.TargetPath
                            Dim newPath As String = Microsoft.VisualBasic.Right(strTarget, 3) ' Extraherar filtyp
                            Process.Start(strTarget) ' Startar processen
                            bolDocumentIsOpen = True
                            If Not bolDocumentIsOpen Then
                                Throw New Exception(tlFensavo.Tl(4323)) 'Kan ej öppna dokument !
                            End If
                        End If
                    Else ' Printa dokument som inte är en PDF
                        ' Other file types are printed by the shell "PrintTo" verb of the
                        ' associated application, with the printer name as the argument.
                        Dim proc As New System.Diagnostics.Process
                        Dim strPrinterName As String = ""
                        Dim i As Integer = 0
                        strPrinterName = newFigure.PrinterName
                        With proc
                            .StartInfo.CreateNoWindow = True
                            .StartInfo.FileName = strSelectedDocument
                            .StartInfo.Arguments = strPrinterName
                            .StartInfo.Verb = "PrintTo"
                            .StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                        End With
                        proc.Start()
                        ' Waits up to about 20 seconds, checking once a second and pumping UI
                        ' messages. When the process has exited, i becomes 21 and then 22, which
                        ' ends the loop early. The process is not killed if it is still running.
                        Do While i < 20
                            System.Threading.Thread.Sleep(1000)
                            System.Windows.Forms.Application.DoEvents()
                            If proc.HasExited = True Then
                                i = 21
                            End If
                            i = i + 1
                        Loop
                    End If
                Else
                    ' Neither a file on disk nor downloaded bytes was found.
                    MsgBox(tlFensavo.Tl(1237) & "! " & strSelectedDocument, MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                    logg("btnPrintMarkedDocument : Could not find file : [" & strSelectedDocument & "]",,,)
                End If
            End If
        Catch ex As Exception
            logg("Error btnPrintMarkedDocument, " & ex.Message,,,)
            ' For a failed shortcut, the error box also shows the resolved target path.
            MsgBox(tlFensavo.Tl(929) & "!" & vbCrLf &
                   tlFensavo.Tl(1372) & " : " & ex.Message & IIf(strExtension = ".lnk" And strTarget <> "", vbCrLf & "Target file : " & strTarget, ""),
                   MsgBoxStyle.Critical, tlFensavo.Tl(1071))

        Finally
            ' objStream is created only on the PDF path with downloaded bytes, so it is Nothing in
            ' every other case.
            If Not objStream Is Nothing Then
                objStream.Dispose()
                objStream = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Lets the operator pick a printer from the service's printer list in a grid input form. The
    ''' raw selection is returned, or "" on failure. A non-empty value is split on ":" with divide:
    ''' element 1 is written to pallet_flag_printer for this machine, and element 0 is shown and
    ''' kept in strPallet_flag_printer.
    ''' </summary>
    Public Function get_printer_name() As String
        get_printer_name = ""
        Dim frmkybrd As New frmKeyboard

        Dim dtsReturn As New DataSet
        Dim arrColumn_names As New ArrayList
        Dim arrColumEdit_text As New ArrayList
        Dim arrColumn_width(1) As Double

        Try
            dtsReturn = objws.fensavo_get_printer(StrCompany_id, StrCompany_key)
            ' Förbered för att bygga upp parametrarna.
            arrColumEdit_text.Add("printer_name")
            arrColumEdit_text.Add("printer_description")
            ' Width shares for the two grid columns, 70 and 30.
            arrColumn_width(0) = 70
            arrColumn_width(1) = 30
            arrColumn_names.Add("printer_name")
            arrColumn_names.Add("printer_no")


            ' get_printer_name is passed as the first argument; the code below treats a non-empty
            ' value after the form returns as the operator's choice.
            frmkybrd.show_input_form(get_printer_name, "tabpInput_choose_by_grid", tlFensavo,,, 200, "Fensavo - eTouch", tlFensavo.Tl(172) & " " &
                                     LCase(tlFensavo.Tl(406)),,, dtsReturn, "", arrColumn_names, arrColumEdit_text)
        Catch ex As Exception
            logg("Errors occurred in get_printer_name, message : " & ex.Message,,,)
            get_printer_name = ""
        End Try

        If get_printer_name <> "" Then

            Dim sqlString As String = ""

            ' Single quotes are doubled in each value so that none of them ends the SQL string
            ' literal early.
            sqlString = "update object_touch_parameters set pallet_flag_printer = '" &
                                        Replace(divide(get_printer_name, ":")(1), "'", "''") & "' where company_id = '" & Replace(StrCompany_id, "'", "''") &
                                        "' and machine_id = '" & Replace(strMachine_id, "'", "''") & "'"

            ' Only an exact "OK" reply changes the local printer; on any other reply
            ' strPallet_flag_printer keeps its old value.
            If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, sqlString) = "OK" Then

                show_three_second_message(tlFensavo.Tl(5072).Replace("[machine]", strMachine_id) _
                                                   .Replace("[new printer]", divide(get_printer_name, ":")(0)), Me.ParentForm, New Point(300, 150), 3)

                strPallet_flag_printer = divide(get_printer_name, ":")(0)
            Else
                show_three_second_message(tlFensavo.Tl(5079).Replace("[old_printer]", strPallet_flag_printer), Me.ParentForm, New Point(300, 150), 3)
            End If
        End If

        Return get_printer_name

    End Function
    ''' <summary>
    ''' "sleep" blocks the calling thread for iSecs seconds (2 gives 2000 ms); "wait" and any other
    ''' value return at once.
    ''' </summary>
    Private Sub ExternalSubWait(ByVal iSecs As Integer, strTypeOfWait As String)
        ' strTypeOfWait values : sleep and wait
        If strTypeOfWait = "sleep" Then
            System.Threading.Thread.Sleep(iSecs * 1000)
        ElseIf strTypeOfWait = "wait" Then
        End If

    End Sub


    Private Sub gpbPallet_flag_Enter(sender As Object, e As EventArgs) Handles gpbPallet_flag.Enter

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs)

        Exit Sub

    End Sub


    ''' <summary>
    ''' Prints every listed document through print_document_eTouch and counts failures. An http
    ''' entry is skipped without being counted. A missing file or a False return counts as a
    ''' failure. An exception is only logged and is not counted.
    ''' </summary>
    Private Sub btnPrintAllDocuments_Click(sender As Object, e As EventArgs) Handles btnPrintAllDocuments.Click

        Dim strSelectedDocument As String
        Dim i As Integer = 0
        Dim intCount As Integer = 0
        ' Declared outside the loop; with 316 active it is assigned again for each document, and
        ' without 316 it stays Nothing.
        Dim filByte As Byte()

        If lstDocument.Items.Count = 0 Then
            Exit Sub
        End If


        For i = 0 To lstDocument.Items.Count - 1

            Try
                strSelectedDocument = arrDocument(i)

                If strSelectedDocument.StartsWith("http") = True Then
                    Continue For
                End If


                If special_function316_status = "active" Then
                    filByte = DownloadDocument(strSelectedDocument)
                End If


                If File.Exists(strSelectedDocument) = True OrElse Not filByte Is Nothing Then

                    If print_document_eTouch(strSelectedDocument, IIf(document_printer <> "", document_printer, strPallet_flag_printer),, True, filByte) = False Then
                        intCount += 1
                    End If
                Else
                    intCount += 1
                End If

            Catch ex As Exception
                logg("Error btnPrintAllDocuments, " & ex.Message,,,)
            End Try
        Next


        ' Example: with five documents and two failures, the message shows text 5080 with "[x]"
        ' replaced by "2".
        If intCount > 0 Then
            show_three_second_message(tlFensavo.Tl(5080).Replace("[x]", intCount.ToString()), Me.ParentForm)

        Else
            show_three_second_message(tlFensavo.Tl(1829), Me.ParentForm)
        End If


    End Sub


    Private Sub tabpDocument_Click(sender As Object, e As EventArgs) Handles tabpDocument.Click

    End Sub

    Private Sub txtPallet_flag_good_qty_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_good_qty.TextChanged

    End Sub


    ''' <summary>
    ''' Does nothing until bolApp_started is set. The timer is turned off during the work, so a slow
    ''' web call or the modal dialogue does not let more ticks pile up. It is turned back on at the
    ''' end only when r_porder exists; otherwise it stays off.
    ''' </summary>
    Private Sub tmrBarCode_Tick(sender As Object, e As EventArgs) Handles tmrBarCode.Tick
        If bolApp_started = True Then

            Dim ds_views As DataSet
            Dim strWorking_order = ""
            tmrBarCode.Enabled = False

            ' Restores the 15-second polling after the menu click shortened the interval to one
            ' second.
            If tmrBarCode.Interval <> 15000 Then
                tmrBarCode.Interval = 15000
            End If

            If Not r_porder Is Nothing Then
                ' In proxy mode objws is created again before each poll.
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                Dim strArtNummer As String
                Dim strArtMask As String
                Dim strEan As String

                Try
                    ' If the status call fails, the code assumes the barcode is not verified, so
                    ' the dialogue may be shown.
                    BolBarcode_verified = objws.fensavo_get_EAN_Code_Verified_Status(StrCompany_id, StrCompany_key, strMachine_id)
                Catch ex As Exception
                    logg("Call to fensavo_get_EAN_Code_Verified_Status failed, assuming EAN needs to be scanned.",,,)
                    BolBarcode_verified = False
                End Try

                ' All three tests must pass: 14 is active, the barcode is not yet verified and no
                ' verification dialogue is open.
                If special_function14_status = "active" And BolBarcode_verified = False And bolfrmEANisLoaded = False Then

                    Try

                        ' Element 1 of r_porder is the work order number used for the EAN lookup.
                        If Not IsDBNull(r_porder(1)) Then
                            strWorking_order = r_porder(1)
                        End If

                        If strWorking_order <> "" Then

                            Dim rtData As New FensavoReturnData
                            Dim ds_send_fensavo As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf14)
                            ds_send_fensavo.AddValue("feature", "get_ean_code")
                            ds_send_fensavo.AddValue("work_order_no", strWorking_order)
                            ds_send_fensavo.AddValue("machine_id", strMachine_id)
                            rtData = ds_send_fensavo.Execute()

                            ds_views = rtData.GetReturnValue()
                            ' Only the first returned row is used.
                            If ds_views.IsInitialized And ds_views.Tables(0).Rows.Count > 0 Then
                                strArtNummer = IIf(IsDBNull(ds_views.Tables(0).Rows(0)("art_artnr")), "", ds_views.Tables(0).Rows(0)("art_artnr"))
                                strArtMask = IIf(IsDBNull(ds_views.Tables(0).Rows(0)("art_ben")), "", ds_views.Tables(0).Rows(0)("art_ben"))
                                strEan = IIf(IsDBNull(ds_views.Tables(0).Rows(0)("art_ean")), "", ds_views.Tables(0).Rows(0)("art_ean"))

                                ' With no EAN for the article there is nothing to scan, so the
                                ' timer is turned back on and the tick ends.
                                If strEan = "" Then
                                    tmrBarCode.Enabled = True
                                    Exit Sub
                                End If

                                Dim frmEAN As New frmBarcode_Verification(strArtNummer, strEan, strArtMask, IIf(special_function401_status = "active", True, False), strWorking_order)
                                frmEAN.Text = tlFensavo.Tl(1359)
                                frmEAN.SF108 = special_function108_status
                                ' The flag brackets ShowDialog so that the menu click and later
                                ' ticks do not open a second dialogue while this one is open.
                                bolfrmEANisLoaded = True
                                frmEAN.ShowDialog()
                                bolfrmEANisLoaded = False

                                ' BolBarcode_verified is read again after the dialogue closes; the
                                ' status is saved to the server only when it is now True.
                                If BolBarcode_verified = True Then

                                    objws.fensavo_set_EAN_Code_Verified_Status(StrCompany_id, StrCompany_key, strMachine_id, True)

                                End If

                            End If
                        End If
                    Catch ex As Exception
                        logg("errors occurred in tmrBarCode_Tick, message " & ex.Message,,,)
                    End Try
                End If
                tmrBarCode.Enabled = True
            End If
        End If
    End Sub

    Private Sub txtNoOfCopies_GotFocus(sender As Object, e As EventArgs) Handles txtNoOfCopies.GotFocus
        strFokus = "No of copys"
    End Sub

    Private Sub txtNoOfCopies_TextChanged(sender As Object, e As EventArgs) Handles txtNoOfCopies.TextChanged

    End Sub
    ''' <summary>
    ''' Clears the server's verified status when the current work order has an EAN, so the next
    ''' tick, one second later, opens the scan dialogue. With no EAN it only shows the article data.
    ''' The Finally sets the interval to one second on every path; the tick sets it back to 15
    ''' seconds.
    ''' </summary>
    Private Sub barCode_verification_menu_Click(sender As Object, e As EventArgs) Handles barCode_verification_menu.Click

        If BolProxy Then
            objws = webservicelocal_proxy()
        End If

        Dim ds_bar_code_Info As DataSet

        ' The timer is turned on before any checks, so it also runs after an early exit.
        tmrBarCode.Enabled = True

        Try
            If special_function14_status = "active" And bolfrmEANisLoaded = False Then
                Dim strWorkingOrder As String

                If Not IsDBNull(r_porder(1)) Then
                    strWorkingOrder = r_porder(1)
                Else
                    MsgBox(tlFensavo.Tl(1259), MsgBoxStyle.Information, tlFensavo.Tl(1259))
                    Exit Sub
                End If

                If strWorkingOrder <> "" Then

                    ' Uses Get_barcode_Info_Monitor, which is a different lookup from the sf14
                    ' call in the timer tick.
                    ds_bar_code_Info = objws.Get_barcode_Info_Monitor(StrCompany_id, StrCompany_key, strWorkingOrder)

                    If ds_is_valid(ds_bar_code_Info) Then
                        Dim strArticleNo As String
                        Dim strArticleMask As String
                        Dim strEan As String
                        strArticleNo = IIf(IsDBNull(ds_bar_code_Info.Tables(0).Rows(0)("art_artnr")), "", ds_bar_code_Info.Tables(0).Rows(0)("art_artnr"))
                        strArticleMask = IIf(IsDBNull(ds_bar_code_Info.Tables(0).Rows(0)("art_ben")), "", ds_bar_code_Info.Tables(0).Rows(0)("art_ben"))
                        strEan = IIf(IsDBNull(ds_bar_code_Info.Tables(0).Rows(0)("art_ean")), "", ds_bar_code_Info.Tables(0).Rows(0)("art_ean"))

                        ' The EAN is trimmed here, so an EAN of only spaces counts as missing and
                        ' shows the article message instead.
                        If Trim(strEan) <> "" Then
                            objws.fensavo_set_EAN_Code_Verified_Status(StrCompany_id, StrCompany_key, strMachine_id, False)
                            Exit Sub
                        Else

                            MsgBox(tlFensavo.Tl(3956) & vbCrLf &
                                    "Artnr : [" & strArticleNo & "]" & vbCrLf &
                                    "ArtBen :[" & strArticleMask & "]" & vbCrLf &
                                    "EAN : [" & strEan & "]", MsgBoxStyle.OkOnly, StrApp)
                            Exit Sub
                        End If

                    Else
                        ' An invalid dataset also clears the status, which leaves the EAN lookup
                        ' to the next tick.
                        objws.fensavo_set_EAN_Code_Verified_Status(StrCompany_id, StrCompany_key, strMachine_id, False)
                        Exit Sub
                    End If

                Else
                    MsgBox(tlFensavo.Tl(3957), MsgBoxStyle.OkOnly, StrApp) ' Work order is blank, can't display ean-data.
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            logg("errors occurred in barCode_verification_menu_Click, message : " & ex.Message,,,)
        Finally
            tmrBarCode.Interval = 1000
        End Try
    End Sub

    Private Sub ToolStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

        ' Disabling and then enabling back_to_main_tab restarts it on every toolbar click.
        back_to_main_tab.Enabled = False
        back_to_main_tab.Enabled = True

    End Sub


    ''' <summary>
    ''' Each click switches the header between bold-underlined and underlined and flips the sort
    ''' direction. For other ERP systems the first click sorts descending and the next ascending;
    ''' for JEEVES the order is reversed. tmrVerify_orders is paused during the refresh and turned
    ''' back on even after an exception.
    ''' </summary>
    Private Sub lblOrder_coming_part_Click(sender As Object, e As EventArgs) Handles lblOrder_coming_part.Click
        If special_function111_status = "active" Then
            Exit Sub
        End If
        tmrVerify_orders.Enabled = False

        Try
            If lblOrder_coming_part.Font.Bold = False Then
                lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Bold Or FontStyle.Underline)
                lblOrder_coming_torder.Font = New Font(lblOrder_coming_torder.Font, FontStyle.Underline)
                lblOrder_coming_plan_start.Font = New Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)

                If UCase(strErp_system_used) = "JEEVES" Then
                    strAscDesc = "asc"
                Else
                    strAscDesc = "desc"
                End If
            Else
                lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Underline)
                If UCase(strErp_system_used) = "JEEVES" Then
                    strAscDesc = "desc"
                Else
                    strAscDesc = "asc"
                End If
            End If


            ' Red marks that the order list no longer uses the default sort.
            pb_SortOrderDefault.BackColor = Color.Red

            strPlannedOrderSorting = "partno"
            ' The orders are read again first, then the screen is emptied and filled in that
            ' order, so the new sort is shown.
            read_planned_orders(True)
            empty_planned_order_screen()
            fill_planned_order_screen()

            reset_planned_order_sorting_timer()
        Catch ex As Exception
            logg("Error occurred in lblOrder_coming_part_Click, errortext : " & ex.Message,,,)
        End Try


        tmrVerify_orders.Enabled = True
    End Sub
End Class
