''' <summary>
''' Builds and drives a touch-screen document list for one machine, where the rows come from a
''' configured base folder or an ERP order, manually linked files, an optional drawing row and
''' wildcard file matches. The constructor reads the special-function flags first, then fills the
''' grid through load_grid, and only then applies the stored grid layout. The custom buttons route
''' through ButtonClick to paging, show and print handlers, which act on each selected grid row in
''' turn. The show and print paths pick a handling mode in a fixed order: web address, archive
''' download, associated program, then local file by extension. The SF flags, strDocument_type and
''' strDocument_base_folder are set once during construction and read again by the handlers later.
''' </summary>
Public Class uceTouch_Documentviewer
    Implements IFensavoUserControl

    ''' <summary>
    ''' Created in the constructor only after the grid has data, and used to apply the saved column
    ''' layout for the "document_viewer" function.
    ''' </summary>
    Dim lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Replaced with a fresh table from get_empty_datatable on every load_grid call and bound to
    ''' gcDocuments at the end of that call; the add_* helpers all append to this table.
    ''' </summary>
    Public Property dtData_source As DataTable
    ''' <summary>
    ''' The five SF flags are filled from the web service by set_sf_status. In this class SF118
    ''' routes printing through a printer dialog and asks the viewer to prompt for a printer, SF191
    ''' tries the associated program first, SF229 makes the default printer the document printer,
    ''' SF296 adds the drawing row, and SF316 fetches documents from the file archive.
    ''' </summary>
    Public Property SF118 As Boolean = False
    Public Property SF191 As Boolean = False
    Public Property SF229 As Boolean = False
    Public Property SF296 As Boolean = False
    Public Property SF316 As Boolean = False

    ''' <summary>
    ''' Set from the constructor argument and used for the special-function queries and as the
    ''' archive username; the JSON calls in load_grid send the shared strMachine_id instead.
    ''' </summary>
    Private Property machine_id As String = ""
    Private Property card_no As String = ""

    ''' <summary>
    ''' These colour names are written into the row_foreground_color column of each row; only
    ''' base-folder rows (purple) and manually linked rows (red) differ from black.
    ''' </summary>
    Private Const BASE_FOLDER_ROW_COLOR As String = "Purple"
    Private Const MANUALLY_LINKED_DOC_COLOR As String = "Red"
    Private Const ERP_DOC_COLOR As String = "Black"
    Private Const WILDCARD_DOC_COLOR As String = "Black"
    Private Const INVALID_DOC_COLOR As String = "Black"
    Private Const SF296_ROW_COLOR As String = "Black"

    ''' <summary>
    ''' Read from the touch parameters in load_grid: "1" means documents are looked up in folders
    ''' below strDocument_base_folder, "2" means they come from the ERP order. get_document_ds
    ''' switches on the same value later when printing. Both stay "" if the parameters cannot be
    ''' read.
    ''' </summary>
    Dim strDocument_type As String = ""
    Dim strDocument_base_folder As String = ""     'Documents are accumulated in this directory

    ''' <summary>
    ''' May be Nothing; when present it supplies part_no, op_number, tool_id, card_no, drawing and,
    ''' if the column exists, part_type_id.
    ''' </summary>
    Dim drData_row_source As DataRow

    ''' <summary>
    ''' The order matters: the SF flags must be known before load_grid runs, because SF296 decides
    ''' whether the drawing row is added. The layout handler is attached only after the grid has its
    ''' data source.
    ''' </summary>
    Public Sub New(ByVal pdrData_row_source As DataRow, _
                   ByVal pmachine_id As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Both values are stored before any loading, because load_grid and set_sf_status read
        ' them.
        drData_row_source = pdrData_row_source
        machine_id = pmachine_id

        ' Add any initialization after the InitializeComponent() call.
        set_sf_status()
        set_data_source()

        ' The layout owner key is the company id joined to the shared machine id with "_", so each
        ' machine keeps its own saved layout.
        lhLayout_handler = New Layout_Handler(gcDocuments)
        lhLayout_handler.Owner = StrCompany_id & "_" & strMachine_id
        lhLayout_handler.function_name = "document_viewer"
        lhLayout_handler.custom_overview_menu_name = "own_overview"
        ' Layout settings are stored under the "document_viewer" name, both as the function name
        ' and as the standard settings file.
        lhLayout_handler.forced_admin_rights = True
        lhLayout_handler.alternative_standard_settings_file = "document_viewer"

        'System default settings.
        apply_default_grid_settings()

        ' The defaults above hide every column except the text column; the saved layout loaded
        ' here then overrides them where settings exist.
        lhLayout_handler.load_settings_to_grid(False)

    End Sub

    ''' <summary>
    ''' Any exception from load_grid is swallowed here, so construction always finishes; when that
    ''' happens the grid may have no data source.
    ''' </summary>
    Private Sub set_data_source()
        Try
            load_grid()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The five flags are queried one at a time. If a call throws, the flags after it keep their
    ''' previous values. For example, if the 296 query fails, SF118 and SF191 are set, while SF296,
    ''' SF316 and SF229 stay False.
    ''' </summary>
    Private Sub set_sf_status()
        Try
            SF118 = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 118)
            SF191 = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 191)
            SF296 = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 296)
            SF316 = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 316)
            SF229 = objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 229)

        Catch ex As Exception
            logg("Exception occurred in uceTouch_Documentviewer, set_sf_status, message : " & ex.Message)
        End Try
    End Sub

#Region " Button Handling "

    'This is the action routine for custom buttons
    Public Sub ButtonClick(ByVal tag As String) Implements IFensavoUserControlButtons.ButtonClick

        'Handles the custom buttons
        Try
            ' The tag is compared with the FensavoButton constants that belong to the four
            ' MainButtons; unknown tags do nothing, and any exception from a handler is swallowed.
            Select Case tag
                Case FensavoButton.Print
                    print_selected_documents()

                Case FensavoButton.ShowDocument
                    show_selected_document()

                Case FensavoButton.PageUp
                    scroll_page("up")

                Case FensavoButton.PageDown
                    scroll_page("down")

            End Select

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Paging is done by moving focus to the grid and sending PgUp or PgDn keystrokes, so the grid
    ''' scrolls by its own visible page size.
    ''' </summary>
    Private Sub scroll_page(strDirection As String)
        Try

            gcDocuments.Focus()

            ' The comparison ignores case, and any value other than "UP" pages down.
            Select Case UCase(strDirection)
                Case "UP"
                    SendKeys.Send("{PGUP}")

                Case Else 'DOWN
                    SendKeys.Send("{PGDN}")
            End Select


        Catch ex As Exception

        End Try
    End Sub

    'This is used in conjunction with the toggle buttons
    Public Sub ButtonChecked(ByVal tag As String) Implements IFensavoUserControlButtons.ButtonChecked

    End Sub

    'This is used in conjunction with the toggle buttons
    Public Sub ButtonUnchecked(ByVal tag As String) Implements IFensavoUserControlButtons.ButtonUnchecked

    End Sub

    ''' <summary>
    ''' The form events are left empty; loading happens in the constructor, so nothing is triggered
    ''' when the host form loads, shows or closes.
    ''' </summary>
    Public Sub FormClosing(sender As Object, e As FormClosingEventArgs) Implements IFensavoUserControlFormEvents.FormClosing

    End Sub

    Public Sub FormShown(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormShown

    End Sub

    Public Sub FormLoad(sender As Object, e As EventArgs) Implements IFensavoUserControlFormEvents.FormLoad

    End Sub

#End Region

    ''' <summary>
    ''' Each selected row is shown in turn. Most viewers used in show_selected_row are modal, so one
    ''' document is closed before the next one opens.
    ''' </summary>
    Private Sub show_selected_document()
        Try

            For Each intRow_number As Integer In gvDocuments.GetSelectedRows

                show_selected_row(gvDocuments.GetDataRow(intRow_number))

            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each selected row is printed one after another. An exception stops the remaining rows
    ''' silently.
    ''' </summary>
    Private Sub print_selected_documents()
        Try

            For Each intRow_number As Integer In gvDocuments.GetSelectedRows

                print_selected_row(gvDocuments.GetDataRow(intRow_number))

            Next

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Printing takes one of two paths. Without SF118 the file is handed to print_document_eTouch.
    ''' With SF118 the extension decides: PDFs are printed through the hidden DevExpress viewer
    ''' after a printer dialog, shortcuts launch their target, and other files use the shell PrintTo
    ''' verb. Downloaded archive bytes stand in for a missing local file only on the SF118 path.
    ''' </summary>
    Private Sub print_selected_row(dr As DataRow)

        Dim ms As System.IO.MemoryStream
        Dim strlink_name() As String = New String(2) {}
        Dim strPdf_input_file As String
        Dim strShortcut_target As String = ""
        Dim bda_document_data As Byte()
        Dim bolShortcut_has_target As Boolean
        Dim strExtension As String

        strPdf_input_file = dr("document")

        Try

            ' A failure inside the type check is only logged, and printing continues as if the
            ' type were valid.
            If isvalid_document_type(strPdf_input_file) = False Then
                show_three_second_message(tlFensavo.Tl(6000), Me.ParentForm) 'Invalid document type!
                Exit Sub
            End If

        Catch ex As Exception
            logg("Exception in btnPrintMarkedDocument, trying to determine allowed filetype, message : " & ex.Message)
        End Try

        Try

            If strPdf_input_file = "" Then
                Exit Sub

            Else

                ' A new PrinterSettings starts on the system default printer; its name is used by
                ' SF229 and by the PrintTo branch.
                Dim prtSettings As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings

                'Fetch default printer settings, if SF229 is enabled, the default printer is used as document printer.
                If SF229 = True Then
                    ' document_printer is shared state, so with SF229 every later print also goes
                    ' to the default printer.
                    document_printer = prtSettings.PrinterName
                End If

                ' Web links are refused for printing here; show_selected_row opens them instead.
                If strPdf_input_file.StartsWith("http") Then
                    show_three_second_message(tlFensavo.Tl(5112), Me)  'Website addresses can not be printed!
                    Exit Sub
                End If

                ' DownloadDocument returns Nothing when the archive has no data, so a later null
                ' check decides between the bytes and the local path.
                If SF316 Then
                    bda_document_data = DownloadDocument(strPdf_input_file)
                End If

                ' Without SF118 a local file must exist. The downloaded bytes are passed along,
                ' but a missing local file still ends in the no-instruction message.
                If SF118 = False Then
                    If System.IO.File.Exists(strPdf_input_file) Then
                        ' The target printer is document_printer when set, and otherwise
                        ' strPallet_flag_printer.
                        If print_document_eTouch(strPdf_input_file, IIf(document_printer <> "", document_printer, strPallet_flag_printer), 1, False, bda_document_data) = True Then
                            show_three_second_message(tlFensavo.Tl(1829), ParentForm) 'Success! Do you want another copy ?
                        End If
                    Else
                        show_three_second_message(tlFensavo.Tl(1071) + ", " + tlFensavo.Tl(3924), ParentForm) 'Attention!, no instruction available
                    End If

                    Exit Sub
                End If

                ' This point is reached only with SF118 enabled; the archive bytes allow printing
                ' even when the path does not exist locally.
                If System.IO.File.Exists(strPdf_input_file) OrElse bda_document_data IsNot Nothing Then

                    ' Mid takes the last four characters: for "C:\d\a.pdf" (length 10) it starts
                    ' at position 7 and gives ".pdf". The comparison is case-sensitive, so ".PDF"
                    ' falls to the shell PrintTo branch.
                    strExtension = Mid(strPdf_input_file, Len(strPdf_input_file) - 3, 4)

                    If strExtension = ".pdf" Then

                        Try
                            Dim strSettings() As String

                            If SF118 Then
                                ' The dialog gets the document list from get_document_ds and
                                ' returns a string array: element 0 is the printer name and
                                ' element 2 is the copy count.
                                strSettings = New frmPrint_dialogue() With {.file_list = get_document_ds()}.show_form()

                                ' A Nothing result means cancel, and an empty printer name also
                                ' stops printing; only a named printer gets past this check.
                                If IsNothing(strSettings) Then
                                    'Operator pressed cancel
                                    Exit Sub

                                ElseIf strSettings(0) <> "" Then

                                    'Set the printer settings of the dxPdfViewer
                                    prtSettings.PrinterName = strSettings(0)
                                    ' The copy count arrives as a string and is converted
                                    ' implicitly; a non-numeric value throws and ends in the
                                    ' message box below.
                                    prtSettings.Copies = strSettings(2)

                                Else
                                    Exit Sub
                                End If
                            End If

                            ' The DevExpress settings wrap the chosen PrinterSettings, so the
                            ' dialog's printer and copy count apply; orientation is chosen per
                            ' page and the print runs at 600 dpi.
                            Dim dxPDF_print_settings As DevExpress.Pdf.PdfPrinterSettings = New DevExpress.Pdf.PdfPrinterSettings(prtSettings)

                            dxPDF_print_settings.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
                            dxPDF_print_settings.PrintingDpi = 600

                            ' Downloaded bytes take priority over the path, so the archive copy is
                            ' printed whenever SF316 fetched one.
                            If bda_document_data Is Nothing Then
                                dxPDF_viewer.LoadDocument(strPdf_input_file)
                            Else

                                ' The stream is disposed in the Finally block after printing.
                                ms = New System.IO.MemoryStream
                                ms.Write(bda_document_data, 0, bda_document_data.Length)
                                dxPDF_viewer.LoadDocument(ms)
                            End If

                            ' The document is closed right after printing, so the hidden viewer
                            ' does not keep it loaded between calls.
                            dxPDF_viewer.Print(dxPDF_print_settings)
                            dxPDF_viewer.CloseDocument()

                        Catch ex As Exception

                            ' Any failure in the PDF branch shows this message box and does not
                            ' reach the outer handler, so nothing is logged.
                            MsgBox(tlFensavo.Tl(1353) & tlFensavo.Tl(1354), MsgBoxStyle.Critical, tlFensavo.Tl(1071))
                        End Try

                    ElseIf strExtension = ".lnk" Then

                        'Shortcut

                        If System.IO.File.Exists(strPdf_input_file) Then

                            Dim wsh As New IWshRuntimeLibrary.WshShellClass
                            Dim IWmyLink As IWshRuntimeLibrary.IWshShortcut

                            ' CreateShortcut on an existing .lnk path loads that shortcut, which
                            ' lets its TargetPath be read.
                            IWmyLink = wsh.CreateShortcut(strPdf_input_file)

                            'Interrogate shortcut for targetlocation
                            strShortcut_target = IWmyLink.TargetPath

                            bolShortcut_has_target = (strShortcut_target <> "")

                            If bolShortcut_has_target Then
                                ' A shortcut is not printed; its target is opened with the shell
                                ' instead.
                                System.Diagnostics.Process.Start(strShortcut_target)
                            End If

                            If bolShortcut_has_target = False Then

                                ' An empty target is raised as an exception so the outer handler
                                ' logs it and shows the translated message.
                                Throw New System.Exception(tlFensavo.Tl(4323))

                            End If

                        End If
                    Else

                        ' Other file types are printed by the program registered for them, through
                        ' the shell "PrintTo" verb with the printer name as the argument.
                        Dim p As New System.Diagnostics.Process
                        Dim printerName As String = ""
                        Dim intCount As Integer = 0

                        printerName = prtSettings.PrinterName

                        With p

                            .StartInfo.CreateNoWindow = True     'Tag#004
                            .StartInfo.FileName = strPdf_input_file
                            .StartInfo.Arguments = printerName

                            .StartInfo.Verb = "PrintTo"
                            .StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                        End With

                        p.Start()

                        ' The loop waits up to 20 seconds for the print process, pumping UI
                        ' messages each second. Setting intCount to 21 ends the loop early,
                        ' because the following Next takes it past 19.
                        For intCount = 0 To 19
                            System.Threading.Thread.Sleep(1000)
                            System.Windows.Forms.Application.DoEvents()

                            If p.HasExited = True Then
                                intCount = 21
                            End If
                        Next

                    End If

                Else
                    ' Reached when neither a local file nor archive bytes exist; the user is told
                    ' and the path is logged.
                    MsgBox(tlFensavo.Tl(1237) & "! " & strPdf_input_file, MsgBoxStyle.Exclamation, tlFensavo.Tl(873))

                    logg("btnPrintMarkedDocument : Could not find file : [" & strPdf_input_file & "]")
                End If
            End If


        Catch ex As Exception

            logg("Error btnPrintMarkedDocument, " & ex.Message)

            ' The shortcut target is added to the message only for .lnk files with a non-empty
            ' target.
            MsgBox(tlFensavo.Tl(929) & "!" & vbCrLf & tlFensavo.Tl(1372) & " : " & ex.Message & IIf(strExtension = ".lnk" And strShortcut_target <> "", vbCrLf & "Target file : " & strShortcut_target, ""), MsgBoxStyle.Critical, tlFensavo.Tl(1071))
        Finally

            ' ms is set only in the PDF branch when bytes were downloaded, so this check covers
            ' every other path.
            If Not IsNothing(ms) Then
                ms.Dispose()
                ms = Nothing
            End If
        End Try

    End Sub

    ''' <summary>
    ''' A document is handled by the first route that applies: web address in an embedded browser,
    ''' then archive download (SF316), then associated program (SF191), then the built-in viewers
    ''' chosen by extension, and finally starting the file as a program.
    ''' </summary>
    Private Sub show_selected_row(dr As DataRow)

        Dim strFile_extension As String
        Dim strShortcut_target As String = ""
        Dim intCount As Integer
        Dim strPdf_input_file As String

        strPdf_input_file = dr("document")

        logg("btnDocument_viewer_click entered, strPdf = " + strPdf_input_file)

        Try

            If strPdf_input_file = "" Then
                Exit Sub
            Else

                If strDocument_type = "1" Then
                Else

                End If

                'Check if the link is a website address

                Try
                    ' Web links open in a maximized, borderless modal form hosting ucWeb_eTouch.
                    ' The form gets document_printer, or the default printer when that is empty.
                    If strPdf_input_file.StartsWith("http") Then

                        Dim frmEmpty As New frmEmpty_user_control_form()
                        Dim prtSettings As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings
                        Dim ucWeb As New ucWeb_eTouch(strPdf_input_file, IIf(document_printer = "", prtSettings.PrinterName, document_printer))

                        frmEmpty.Text = ""
                        frmEmpty.ControlBox = False

                        ucWeb.Dock = DockStyle.Fill
                        ucWeb.Visible = True

                        frmEmpty.Controls.Add(ucWeb)

                        frmEmpty.WindowState = FormWindowState.Maximized

                        ' ShowDialog blocks until the user leaves the page; the form is then
                        ' closed and disposed before returning.
                        frmEmpty.ShowDialog()

                        frmEmpty.Close()
                        frmEmpty.Dispose()

                        Exit Sub
                    End If

                Catch ex As Exception
                    ' If opening the web form fails, the error is only logged and the link
                    ' continues into the file handling below.
                    logg("Errors occurred in btnDocument_viewer_click, trying to open a website " & vbCrLf & strPdf_input_file & "Message : " & ex.Message)
                End Try


                ' A successful archive download ends here. On a False result the local file
                ' handling below is used.
                If SF316 Then
                    If DownloadAndShowDocument(strPdf_input_file) Then
                        'document downloaded from archive and shown
                        Exit Sub
                    End If
                End If

                ' With SF191 the file is first started with its associated program; success ends
                ' the method.
                If SF191 Then

                    If run_file_with_associated_program(strPdf_input_file) = False Then

                        'failed starting file with associated program. 
                        logg("btnDocument_viewer_Click, failed starting file with associated program, [" & strPdf_input_file & "]")

                        ' Any answer other than No falls through to the built-in viewer, and No
                        ' stops here.
                        If MsgBox(tlFensavo.Tl(4398), MsgBoxStyle.Question + MsgBoxStyle.YesNo, StrApp) <> MsgBoxResult.No Then
                            'operator wants to show document in fensavo
                        Else
                            Exit Sub
                        End If
                    Else
                        'File started with associated program. Exit 
                        Exit Sub
                    End If
                End If


                'Show link in own document viewer

                If System.IO.File.Exists(strPdf_input_file) Then

                    ' Same last-four-characters rule as in printing. The PDF check below ignores
                    ' case, but the .lnk check is case-sensitive.
                    strFile_extension = Mid(strPdf_input_file, Len(strPdf_input_file) - 3, 4)

                    If UCase(strFile_extension) = UCase(".pdf") Then

                        'Pdf-file, show in Fensavo

                        Try

                            logg("Loading document [" & strPdf_input_file & "]")

                            ' frmDocument_viewer is a shared form; its viewer is loaded before the
                            ' properties are set and the form is shown.
                            frmDocument_viewer.devPDFDocument_viewer.LoadDocument(strPdf_input_file)

                            ' Under SF118 the viewer is told to prompt for a printer when
                            ' printing.
                            If SF118 = True Then
                                frmDocument_viewer.bolPrompt_for_printer = True
                            Else
                                frmDocument_viewer.bolPrompt_for_printer = False
                            End If

                            frmDocument_viewer.strNew_hash = arrDocument_current_hash(intCount)
                            frmDocument_viewer.strOld_hash = arrDocument_latest_hash(intCount)
                            frmDocument_viewer.bolNotify_on_change = arrDocument_notify_on_change(intCount)
                            frmDocument_viewer.strDocument_type = arrDocument_type(intCount)
                            frmDocument_viewer.strMachine_id = strMachine_id
                            frmDocument_viewer.strEmployee_number = StrEmployee


                            ' setup_component is called with the document kind after loading and
                            ' before ShowDialog.
                            frmDocument_viewer.setup_component("pdf")

                            frmDocument_viewer.ShowDialog()

                        Catch ex As Exception
                            MsgBox(tlFensavo.Tl(929) & "! " & tlFensavo.Tl(1235) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                        End Try

                    ElseIf strFile_extension = ".lnk" Then

                        'Shortcut

                        If System.IO.File.Exists(strPdf_input_file) Then

                            Dim wsh As New IWshRuntimeLibrary.WshShellClass
                            Dim IWmyLink As IWshRuntimeLibrary.IWshShortcut

                            IWmyLink = wsh.CreateShortcut(strPdf_input_file)

                            'Interrogate shortcut for targetlocation
                            strShortcut_target = IWmyLink.TargetPath

                            'Check the extension of the link target
                            If Microsoft.VisualBasic.Right(strShortcut_target, 3) = "pdf" Then

                                logg("Loading document [" & strPdf_input_file & "]")
                                ' A shortcut whose target ends in "pdf" is shown in the built-in
                                ' viewer without calling setup_component. Other targets start the
                                ' shortcut itself.
                                frmDocument_viewer.devPDFDocument_viewer.LoadDocument(strShortcut_target)

                                frmDocument_viewer.ShowDialog()
                            Else
                                'Start program
                                System.Diagnostics.Process.Start(strPdf_input_file)
                            End If
                        End If

                        'excel
                    ElseIf strFile_extension.Contains("xls") Then
                        Dim f As New frmExcel_viewer()


                        ' The check looks at the last four characters, so ".xls" matches and so do
                        ' "xlsx" and "xlsm" from longer extensions; the file goes into the
                        ' spreadsheet control of the same shared viewer form.
                        frmDocument_viewer.sscExcelviewer.LoadDocument(strPdf_input_file)

                        frmDocument_viewer.setup_component("xls")

                        frmDocument_viewer.ShowDialog()
                    Else

                        'Startprogram
                        Try
                            logg("Loading document [" & strPdf_input_file & "]")

                            ' Any other file type is recorded in Loader.StrLocalExeFile and
                            ' started through the shell, which opens it with its registered
                            ' program.
                            Loader.StrLocalExeFile = strPdf_input_file

                            Dim proApp As New Process

                            proApp.StartInfo.FileName = Loader.StrLocalExeFile
                            proApp.Start()

                        Catch ex As Exception

                            MsgBox(tlFensavo.Tl(1236) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))

                        End Try
                    End If

                Else
                    ' A path that does not exist locally, after the earlier routes did not finish,
                    ' only produces this message.
                    MsgBox(tlFensavo.Tl(1237) & "! " & strPdf_input_file, MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                End If

            End If

        Catch ex As Exception

            logg("Error load_document_viewer(), " & ex.Message)

            ' Errors raised outside the inner Try blocks, such as from the shortcut or Excel
            ' branches, end up here and are logged.
            MsgBox(tlFensavo.Tl(929) & "!" & vbCrLf & vbCrLf & tlFensavo.Tl(1372) & " : " & ex.Message & IIf(strFile_extension = ".lnk" And strShortcut_target <> "", vbCrLf & "Target file : " & strShortcut_target, ""), MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
        End Try


    End Sub

    ''' <summary>
    ''' These interface members are left empty; text is translated through tlFensavo where it is
    ''' used.
    ''' </summary>
    Public Sub Translate() Implements IFensavoUserControlTranslate.Translate
    End Sub
    Public Sub SetSmallFont(font As Font) Implements IFensavoUserControlFont.SetSmallFont
    End Sub
    Public Sub SetMediumFont(font As Font) Implements IFensavoUserControlFont.SetMediumFont
    End Sub
    Public Sub SetLargeFont(font As Font) Implements IFensavoUserControlFont.SetLargeFont
    End Sub

    ''' <summary>
    ''' Fills dtData_source in a fixed order: folder or ERP rows first, then manually linked files,
    ''' then the SF296 drawing row, then wildcard matches or invalid-link rows. The table is bound
    ''' to the grid at the end.
    ''' </summary>
    Private Sub load_grid()

        Dim dsBaseFolder_documents As New DataSet
        Dim dsManually_linked_documents As New DataSet
        Dim strPart_no As String
        Dim strOp As String

        Dim strTool_id As String
        Dim strPart_type_id As String

        Dim bolError_checking_wildccards As Boolean = False

        ' Starting from an empty table means a reload replaces the earlier rows instead of adding
        ' to them.
        dtData_source = get_empty_datatable()

        Try

            ' The touch parameters for the machine supply the document type and base folder; a
            ' non-zero call_code leaves the dataset empty.
            Dim send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_object_touch_parameters)
            send.AddValue("machine_id", strMachine_id)

            Dim ret As FensavoReturnData = send.Execute()

            If ret.call_code = 0 Then
                dsBaseFolder_documents = ret.GetReturnValue()

            End If

            ' Only the first row of object_touch_parameters_view is used; if the dataset is not
            ' valid, the type and folder keep their earlier values.
            If ds_is_valid(dsBaseFolder_documents) Then
                strDocument_type = dsBaseFolder_documents.Tables("object_touch_parameters_view").Rows(0).Item("document_type")
                strDocument_base_folder = dsBaseFolder_documents.Tables("object_touch_parameters_view").Rows(0).Item("document_base_folder")
            End If

            ' Only .pdf and .lnk files are collected from the base folders.
            Dim arrDocument_extensions() As String = {"pdf", "lnk"}

            If IsNothing(drData_row_source) Then
                strPart_no = ""
                strOp = ""
            Else
                ' DBNull and a missing source row both become "", so the folder paths below still
                ' build.
                strPart_no = IIf(IsDBNull(drData_row_source("part_no")), "", drData_row_source("part_no"))
                strOp = IIf(IsDBNull(drData_row_source("op_number")), "", drData_row_source("op_number").ToString)
            End If

            Select Case strDocument_type
                Case "1" 'Hardlink to documents
                    add_base_folder_matches(dtData_source, strDocument_base_folder, arrDocument_extensions)
                    ' Three levels are searched, from general to specific. With base "D:\Docs",
                    ' part "P100" and op "20", the folders are D:\Docs, D:\Docs\P100 and
                    ' D:\Docs\P100\20.
                    add_base_folder_matches(dtData_source, strDocument_base_folder & "\" & strPart_no, arrDocument_extensions)
                    add_base_folder_matches(dtData_source, strDocument_base_folder & "\" & strPart_no & "\" & strOp, arrDocument_extensions)

                Case "2" 'ERP-system

                    ' ERP documents are looked up by the row's card_no, so without a source row
                    ' this type adds nothing.
                    If Not IsNothing(drData_row_source) Then

                        Dim send_get_order_documents As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_order_documents)
                        Dim fensavo_get_order_documents_result As New FensavoReturnData

                        send_get_order_documents.AddValue("card_no", drData_row_source("card_no"))
                        send_get_order_documents.AddValue("machine_id", strMachine_id)

                        fensavo_get_order_documents_result = send_get_order_documents.Execute()

                        add_erp_matches(fensavo_get_order_documents_result.GetReturnValue)

                    End If


            End Select


            'Now find manually linked files
            'v.3.5.1.5 Database linked files are attached based not only to part_no and operation, but to a card_no, tool_id or part_type_id as well

            If IsNothing(drData_row_source) Then
                strTool_id = ""
            Else
                strTool_id = IIf(IsDBNull(drData_row_source("tool_id")), "", drData_row_source("tool_id"))
            End If
            ' part_type_id is optional in the source table, so the column is checked before it is
            ' read.
            If Not IsNothing(drData_row_source) AndAlso drData_row_source.Table.Columns.Contains("part_type_id") Then
                strPart_type_id = IIf(IsDBNull(drData_row_source("part_type_id")), "", drData_row_source("part_type_id"))
            Else
                strPart_type_id = ""
            End If

            Try

                ' Manually linked files are requested by machine, part, tool and part type; a
                ' failure anywhere in this block is ignored and the wildcard step still runs.
                Dim sendget_manually_linked_files As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_manually_linked_files)

                sendget_manually_linked_files.AddValue("machine_id", strMachine_id)
                sendget_manually_linked_files.AddValue("part_no", strPart_no)
                sendget_manually_linked_files.AddValue("tool_id", strTool_id)
                sendget_manually_linked_files.AddValue("part_type_id", strPart_type_id)

                Dim ret2 As FensavoReturnData = sendget_manually_linked_files.Execute()

                If ret2.call_code = 0 Then
                    dsManually_linked_documents = ret2.GetReturnValue
                End If

                ' This step adds only links without wildcards; wildcard links from the same
                ' dataset are expanded further down.
                add_manually_linked_files(dsManually_linked_documents)

            Catch

            End Try


            'SF_296
            If SF296 Then
                ' The drawing row is added after the manually linked rows and before the wildcard
                ' matches, so it appears in that position.
                add_sf296_row(drData_row_source)
            End If

            'Validate wildcards and add the matches to the grid
            If ds_is_valid(dsManually_linked_documents) Then
                For Each dr As DataRow In dsManually_linked_documents.Tables(0).Rows

                    ' A DBNull wildcard flag counts as False, so such rows were already handled as
                    ' plain links.
                    If IIf(IsDBNull(dr("wildcard")) = True, False, dr("wildcard")) Then

                        Dim fi_files As New List(Of System.IO.FileInfo)

                        ' The flag is reset for each link so that an earlier failure does not mark
                        ' later ones as invalid.
                        bolError_checking_wildccards = False
                        Try
                            'If the link contains more than one wildcard, "get_files" will throw an exception
                            fi_files = FindFiles(dr("document_link").ToString)
                        Catch ex As Exception
                            ' Only an exception from FindFiles marks the link invalid; an empty
                            ' result adds no row at all.
                            bolError_checking_wildccards = True
                        End Try

                        'If zero matches are found, the link is invalid
                        For Each fi In fi_files
                            ' Each match becomes its own row named after the file.
                            If bolError_checking_wildccards = False Then
                                add_wildcard_filematch(fi)
                            End If

                        Next

                        If bolError_checking_wildccards = True Then
                            ' The failed link is shown as a row holding the raw link text.
                            add_invalid_file(dr)
                        End If

                    End If

                Next
            End If

            ' If anything above throws, this binding is skipped and the grid keeps its earlier
            ' data source.
            gcDocuments.DataSource = dtData_source

        Catch ex As Exception
            logg("Exception occurred in uceTouch_Documentviewer, load_grid, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Adds one row whose path and text are both the source row's drawing value; a DBNull drawing
    ''' gives an empty row, and no row is added without a source row.
    ''' </summary>
    Private Sub add_sf296_row(drRow As DataRow)
        Try

            If Not IsNothing(drRow) Then

                Dim dr_new As DataRow = dtData_source.NewRow

                dr_new("document") = IIf(IsDBNull(drRow("drawing")), "", drRow("drawing"))
                dr_new("document_text") = IIf(IsDBNull(drRow("drawing")), "", drRow("drawing"))
                dr_new("row_foreground_color") = SF296_ROW_COLOR

                dtData_source.Rows.Add(dr_new)

            End If

        Catch ex As Exception
            logg("Errors occurred in uceTouch_DocumentViewer, add_sf296_row, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Every grid column is hidden except coldocument_text, so by default only the display name
    ''' shows.
    ''' </summary>
    Private Sub apply_default_grid_settings()
        Try

            For Each ocol As DevExpress.XtraGrid.Columns.GridColumn In gvDocuments.Columns
                ocol.Visible = False

                If ocol.Name = "coldocument_text" Then
                    ocol.Visible = True
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The row keeps the link text unchanged as both its path and display text.
    ''' </summary>
    Private Sub add_invalid_file(dr As DataRow)
        Try

            Dim drNew As DataRow = dtData_source.NewRow

            drNew("document") = IIf(IsDBNull(dr("document_link")), "", dr("document_link"))
            drNew("document_text") = IIf(IsDBNull(dr("document_link")), "", dr("document_link").ToString)
            drNew("row_foreground_color") = INVALID_DOC_COLOR

            dtData_source.Rows.Add(drNew)

        Catch ex As Exception
            logg("Exceptoion occurred in uceTouch_Documentviewer, add_invalid_file, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The full path is kept for opening and printing, while only the file name is displayed.
    ''' </summary>
    Private Sub add_wildcard_filematch(fi As IO.FileInfo)
        Try

            Dim drNew As DataRow = dtData_source.NewRow

            drNew("document") = fi.FullName
            drNew("document_text") = System.IO.Path.GetFileName(fi.FullName)
            drNew("row_foreground_color") = WILDCARD_DOC_COLOR

            dtData_source.Rows.Add(drNew)

        Catch ex As Exception
            logg("Exception occurred in uceTouchDocumentViewer, add_wildcard_match, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False on any exception, for example when the dataset has no tables because the
    ''' service call failed; rows added before that point stay in the table.
    ''' </summary>
    Private Function add_manually_linked_files(ds As DataSet) As Boolean

        Try

            For Each dr As DataRow In ds.Tables(0).Rows

                Dim drNew As DataRow = dtData_source.NewRow

                ' A row is added only if its link is not null, contains no "*", and its wildcard
                ' flag is not set; DBNull in the flag counts as not set.
                If (IsDBNull(dr("document_link")) = False AndAlso dr("document_link").ToString.Contains("*") = False) _
                    And (Not IIf(IsDBNull(dr("wildcard")) = True, False, dr("wildcard"))) Then

                    'Ignore wildcards here
                    drNew("document") = dr("document_link")

                    'Add text

                    Try
                        ' GetFileName keeps only the last part: "\\srv\docs\a.pdf" gives "a.pdf".
                        ' A link ending in "\" gives "", which the Finally block replaces.
                        drNew("document_text") = System.IO.Path.GetFileName(dr("document_link"))
                    Catch ex As Exception
                        'Could not get filename, probably network folder: Use document_link as "link_text"
                        drNew("document_text") = dr("document_link")
                    Finally
                        If drNew("document_text") = "" Then
                            drNew("document_text") = get_safe_string(dr("document_link"))
                        End If
                    End Try

                    drNew("row_foreground_color") = MANUALLY_LINKED_DOC_COLOR
                    ' The stored hash is copied to latest_hash.
                    drNew("latest_hash") = dr("hash")
                    drNew("wildcard") = False


                    dtData_source.Rows.Add(drNew)

                End If

            Next

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Function add_erp_matches(ds As DataSet) As Boolean

        Try

            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim drNew As DataRow = dtData_source.NewRow

                    drNew("document") = IIf(IsDBNull(dr("document_path")), "", dr("document_path"))
                    ' A DBNull path becomes "", and its file name is then also "".
                    drNew("document_text") = System.IO.Path.GetFileName(IIf(IsDBNull(dr("document_path")), "", dr("document_path")))
                    drNew("wildcard") = False
                    drNew("row_foreground_color") = ERP_DOC_COLOR

                    dtData_source.Rows.Add(drNew)


                Next
            End If


            Return True

        Catch ex As Exception
            logg("Exception occurred in uceTouch_Documentviewer, add_erp_matches, message : " & ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Despite the dtRes parameter, rows are added directly to dtData_source. A missing folder is
    ''' skipped for each extension, so a part folder that does not exist adds nothing.
    ''' </summary>
    Private Sub add_base_folder_matches(ByRef dtRes As DataTable, strBase_folder As String, strExtensions() As String)

        'This method is responsible for setting up and linking all documents found in the base folder
        'The base folder is predefined and can contain specifically sorted documented for this operator

        Dim Fi As IO.FileInfo
        Dim dtmFileTime As Date

        Try

            For Each strExt As String In strExtensions

                If IO.Directory.Exists(strBase_folder & "\") Then

                    ' The pattern is "*." plus the extension, so the .pdf and .lnk files of one
                    ' folder are added as two separate groups.
                    For Each s As String In IO.Directory.GetFiles(strBase_folder & "\", "*." & strExt)

                        Fi = New System.IO.FileInfo(s)
                        Dim dr As DataRow = dtData_source.NewRow

                        dtmFileTime = Fi.LastWriteTime
                        ' DateDiff counts day boundaries between the last write and now: a file
                        ' written 25 days ago gives 25 and is flagged; one written exactly 20 days
                        ' ago is not.
                        If CInt(DateDiff(DateInterval.Day, dtmFileTime, Now)) > 20 Then
                            dr("document_older_than_20_days") = True
                        Else
                            dr("document_older_than_20_days") = False
                        End If

                        dr("document") = Fi.FullName
                        dr("document_text") = Fi.Name
                        dr("wildcard") = False
                        dr("row_foreground_color") = BASE_FOLDER_ROW_COLOR

                        dtData_source.Rows.Add(dr)
                    Next

                End If

            Next


        Catch ex As Exception
            logg("Exception occurred in uceTouch_Documentviewer, add_base_folder_matches, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Defines the grid's row schema. row_foreground_color holds one of the colour-name constants,
    ''' and wildcard is False on most added rows.
    ''' </summary>
    Private Function get_empty_datatable() As DataTable

        Dim ret As New DataTable
        Try

            ret.Columns.Add(New DataColumn("document", System.Type.GetType("System.String")))
            ret.Columns.Add(New DataColumn("document_text", System.Type.GetType("System.String")))
            ret.Columns.Add(New DataColumn("document_older_than_20_days", System.Type.GetType("System.Boolean")))
            ret.Columns.Add(New DataColumn("latest_hash", System.Type.GetType("System.String")))
            ret.Columns.Add(New DataColumn("current_hash", System.Type.GetType("System.String")))
            ret.Columns.Add(New DataColumn("notify_on_changed", System.Type.GetType("System.Boolean")))
            ret.Columns.Add(New DataColumn("wildcard", System.Type.GetType("System.Boolean")))
            ret.Columns.Add(New DataColumn("row_foreground_color", System.Type.GetType("System.String")))

        Catch ex As Exception

        End Try

        Return ret

    End Function

    ''' <summary>
    ''' Loads the saved layout into the grid again, and logs if that fails.
    ''' </summary>
    Private Sub apply_grid_settings()
        Try

            lhLayout_handler.load_settings_to_grid(False)

        Catch ex As Exception
            logg("Errors occurred in ucSF302, apply_grid_settings, trying to load settings, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when the downloaded document was shown in the built-in viewer. Returns False on
    ''' a failed download, a viewer error or other file types, which makes show_selected_row go on
    ''' with its local handling.
    ''' </summary>
    Private Function DownloadAndShowDocument(strPath As String) As Boolean
        Dim bda_document_data As Byte()

        Dim ms As System.IO.MemoryStream

        Try
            ' A Nothing result makes the Write call below throw, and the outer Catch then returns
            ' False.
            bda_document_data = DownloadDocument(strPath)

            ms = New System.IO.MemoryStream
            ms.Write(bda_document_data, 0, bda_document_data.Length)

            If ms IsNot Nothing Then
                ' The extension check ignores case, so "A.PDF" is treated as a PDF.
                If UCase(strPath).EndsWith(UCase(".pdf")) Then

                    Try
                        frmDocument_viewer.devPDFDocument_viewer.LoadDocument(ms)

                        If SF118 = True Then
                            frmDocument_viewer.bolPrompt_for_printer = True
                        Else
                            frmDocument_viewer.bolPrompt_for_printer = False
                        End If

                        frmDocument_viewer.strMachine_id = strMachine_id
                        frmDocument_viewer.strEmployee_number = StrEmployee

                        frmDocument_viewer.setup_component("pdf")

                        ' Unlike the local-file path, the hash and document-type properties are
                        ' not set before showing.
                        frmDocument_viewer.ShowDialog()

                        Return True

                    Catch ex As Exception
                        MsgBox(tlFensavo.Tl(929) & "! " & tlFensavo.Tl(1235) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                        Return False
                    End Try
                ElseIf UCase(strPath).Contains(UCase(".xls")) Then

                    'Excel
                    Dim frmExcel As New frmExcel_viewer()

                    ' A path containing ".xls" anywhere opens in the spreadsheet control of the
                    ' shared viewer form.
                    frmDocument_viewer.sscExcelviewer.LoadDocument(ms)
                    frmDocument_viewer.setup_component("xls")

                    frmDocument_viewer.ShowDialog()
                    Return True
                Else
                    ' The result stays False even if the program below starts, so the caller
                    ' continues with its own file handling afterwards.
                    DownloadAndShowDocument = False

                    'Startprogram
                    Try
                        logg("Loading document [" & strPath & "]")

                        Loader.StrLocalExeFile = strPath

                        Dim proApp As New Process

                        proApp.StartInfo.FileName = Loader.StrLocalExeFile
                        proApp.Start()


                    Catch ex As Exception

                        MsgBox(tlFensavo.Tl(1236) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))

                    End Try



                End If

            Else
                Return False
            End If
        Catch ex As Exception
            Return False

        Finally

            ' The stream is disposed on every exit path, including the early Returns inside the
            ' Try.
            If Not IsNothing(ms) Then
                ms.Dispose()
                ms = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Asks the file archive service for the file at strPath, with the machine id as username.
    ''' Returns the file_data of the first result row, or Nothing when the call is invalid or
    ''' returns no rows.
    ''' </summary>
    Private Function DownloadDocument(strPath As String) As Byte()
        Dim send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_file_archive)

        send.AddValue("username", machine_id)
        send.AddValue("source", "file_archive")
        send.AddValue("feature", "get_file")
        send.AddValue("path", strPath)

        Dim ret As FensavoReturnData = send.Execute()

        If Not ret.ValidReturnData Then
            logg("Failed to download file: " & strPath)
        Else
            Dim ds As DataSet = ret.GetReturnValue

            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                ' The cell value is converted implicitly to Byte(); when no branch returns, the
                ' function result stays Nothing.
                Return ds.Tables(0).Rows(0).Item("file_data")
            End If
        End If
    End Function


    Private Sub gvDocuments_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gvDocuments.RowCellStyle

    End Sub

    Private Sub gvDocuments_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvDocuments.RowStyle


    End Sub

    ''' <summary>
    ''' Builds the file list for the print dialog. For type "1" it holds only the .lnk files of the
    ''' part folder; for type "2" it is the ERP web-service result; otherwise it is an empty
    ''' DataSet. As a side effect it fills the shared arrDocument_text and brDocument arrays.
    ''' </summary>
    Private Function get_document_ds() As DataSet
        Dim strPart_no As String
        Dim strCard_no As String

        Dim i As Integer = 0
        Dim dtmFile_time As Date
        Dim intFile_age As Integer

        Dim dsOut As New DataSet
        Dim file_access As Integer
        Dim dt_output As New DataTable

        Try

            ' A DBNull part_no or card_no throws here, and the result is then an empty DataSet.
            If Not IsNothing(drData_row_source) Then
                strPart_no = drData_row_source("part_no")
                strCard_no = drData_row_source("card_no")
            Else
                strPart_no = ""
                strCard_no = ""
            End If


            Select Case strDocument_type

                Case "1"

                    'Hardlink
                    If System.IO.Directory.Exists(strDocument_base_folder & "\" & strPart_no) Then
                        Dim arrstrDocument_paths() As String = System.IO.Directory.GetFiles(strDocument_base_folder & "\" & strPart_no & "\", "*.pdf")

                        ' The arrays are sized from the PDF count. With 3 PDFs, file_access is 2
                        ' and ReDim gives indexes 0 to 2.
                        file_access = arrstrDocument_paths.Length - 1
                        ReDim arrDocument_text(file_access)
                        ReDim brDocument(file_access)

                        For Each strPath As String In arrstrDocument_paths

                            Dim fi As New System.IO.FileInfo(strPath)

                            'Shorten link without path
                            arrDocument_text(i) = fi.Name

                            dtmFile_time = fi.LastWriteTime
                            intFile_age = DateDiff(DateInterval.Day, dtmFile_time, Now())

                            ' PDFs older than 20 days get a black brush and newer ones red, stored
                            ' by the same index as their text.
                            If intFile_age > 20 Then
                                brDocument(i) = Brushes.Black
                            Else
                                brDocument(i) = Brushes.Red
                            End If

                            i += 1
                        Next


                        'Then are the .lnk links
                        arrstrDocument_paths = System.IO.Directory.GetFiles(strDocument_base_folder & "\" & strPart_no & "\", "*.lnk")

                        'Then create the columns

                        Dim cldocument As New DataColumn("document_path", System.Type.GetType("System.String"))
                        ' The output table gets three columns: file name, an always-empty
                        ' description, and age in days stored as text.
                        dt_output.Columns.Add(cldocument)
                        Dim cldescription As New DataColumn("description", System.Type.GetType("System.String"))
                        dt_output.Columns.Add(cldescription)
                        Dim colage_days As New DataColumn("age_days", System.Type.GetType("System.String"))
                        dt_output.Columns.Add(colage_days)

                        Dim dr As DataRow

                        ' Continuing the example, 2 shortcuts make file_access 4, and Preserve
                        ' keeps entries 0 to 2 while adding 3 and 4 for i.
                        file_access += arrstrDocument_paths.Length
                        ReDim Preserve arrDocument_text(file_access)

                        For Each strPath As String In arrstrDocument_paths

                            Dim fi As New System.IO.FileInfo(strPath)

                            'Shorten link without path
                            arrDocument_text(i) = fi.Name

                            dtmFile_time = fi.LastWriteTime
                            intFile_age = DateDiff(DateInterval.Day, dtmFile_time, Now())

                            dr = dt_output.NewRow

                            ' Only the file name is stored, without the folder, so this column
                            ' alone does not locate the file.
                            dr("document_path") = arrDocument_text(i)
                            dr("description") = ""
                            dr("age_days") = intFile_age

                            dt_output.Rows.Add(dr)

                            i += 1
                        Next

                        ' The table is added only when the part folder exists; otherwise the
                        ' DataSet stays empty.
                        dsOut.Tables.Clear()
                        dsOut.Tables.Add(dt_output)
                    End If


                Case "2"

                    'ERP
                    If BolProxy Then
                        ' With BolProxy set, the shared service object is replaced with the proxy
                        ' before the call.
                        objws = webservicelocal_proxy()
                    End If

                    dsOut = objws.fensavo_get_order_document_3_0(StrCompany_id, StrCompany_key, strCard_no)

                ' Type "99" does nothing, so an empty DataSet is returned.
                Case "99"
                    '#003


            End Select


        Catch ex As Exception
            logg("Error load_document_viewer(), " & ex.Message)
        End Try

        Return dsOut

    End Function

    ''' <summary>
    ''' The host gets this control itself to place on its form.
    ''' </summary>
    Public ReadOnly Property Control As DevExpress.XtraEditors.XtraUserControl Implements IFensavoUserControl.Control
        Get
            Return Me
        End Get
    End Property

    Public Event HeaderChanged As IFensavoUserControlHeader.HeaderChangedEventHandler Implements IFensavoUserControlHeader.HeaderChanged
    Public Event TitleChanged As IFensavoUserControlHeader.TitleChangedEventHandler Implements IFensavoUserControlHeader.TitleChanged
    Public Event MainButtonChanged As IFensavoUserControlButtons.MainButtonChangedEventHandler Implements IFensavoUserControlButtons.MainButtonChanged
    Public Event BottomButtonsChanged As IFensavoUserControlButtons.BottomButtonsChangedEventHandler Implements IFensavoUserControlButtons.BottomButtonsChanged
    Public Event CloseForm As IFensavoUserControlFormEvents.CloseFormEventHandler Implements IFensavoUserControlFormEvents.CloseForm

    ''' <summary>
    ''' The header is always empty, and the setter ignores its value.
    ''' </summary>
    Public Property Header As String Implements IFensavoUserControlHeader.Header
        Get
            Return ""
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' The title is always the translated text 873, and the setter ignores its value.
    ''' </summary>
    Public Property Title As String Implements IFensavoUserControlHeader.Title
        Get
            Return tlFensavo.Tl(873)
        End Get
        Set(value As String)

        End Set
    End Property

    ''' <summary>
    ''' The four custom buttons are listed in display order; their tags are handled in ButtonClick.
    ''' </summary>
    Public ReadOnly Property MainButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.MainButtons
        Get
            Dim ret As New FensavoButtonCollection

            ret.Type = FensavoButtonCollection.ButtonType.CustomButtons

            ret.Add(New FensavoButtonPageUp)
            ret.Add(New FensavoButtonShowDocument)
            ret.Add(New FensavoButtonPrintDocument)
            ret.Add(New FensavoButtonPageDown)

            Return ret
        End Get
    End Property

    Public ReadOnly Property BottomButtons As FensavoButtonCollection Implements IFensavoUserControlButtons.BottomButtons
        Get
            Return New FensavoButtonCollection
        End Get
    End Property

    ''' <summary>
    ''' The host form is requested at 1000 by 1000.
    ''' </summary>
    Public ReadOnly Property FensavoFormSize As FensavoFormSize Implements IFensavoUserControlFormSize.FensavoFormSize
        Get
            Return New FensavoFormSize(1000, 1000)
        End Get
    End Property

    Public ReadOnly Property ButtonMenuLocation As IFensavoUserControlLayout.ButtonLocation Implements IFensavoUserControlLayout.ButtonMenuLocation
        Get
            ' The button menu is placed on the right side of the host form.
            Return IFensavoUserControlLayout.ButtonLocation.Right
        End Get
    End Property
End Class
