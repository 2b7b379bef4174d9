' Lets an operator pick an order on the touch form, load the documents linked to it from the
' server, and open one of them. The menu handler works out card and part values from the
' historical, running or planned selection, then calls load_document_viewer. That call fills the
' parallel document arrays and lstDocument, all sharing one index. The draw handler and the viewer
' button later find an item's index again by looking up its path in arrDocument. Opening a
' document tries, in order, a web viewer, an archive download, the associated program and finally
' a local file chosen by extension, with the special_function status fields switching branches on
' when they hold "active".
Imports dratenex.modShared
Imports dratenex.General_module
Imports System.Runtime.CompilerServices
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Imports System.ComponentModel
Imports dratenex.FileManager
Imports System.IO
Imports System.Net.Mime.MediaTypeNames

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Card number of the order whose documents are shown; the menu handler sets it, and an empty
    ''' value means no order was resolved.
    ''' </summary>
    Dim strDocument_card_no As String
    Dim strDocument_part_no As String

    ''' <summary>
    ''' Each status is only compared with "active"; any other value, Nothing included, leaves its
    ''' branch in the document handlers switched off.
    ''' </summary>
    Dim special_function118_status As String
    Dim special_function191_status As String
    Dim special_function316_status As String
    Dim special_function384_status As String

    ''' <summary>
    ''' Runs in two stages. The first Try picks the order from the current tab; the historical,
    ''' running and Special Function 99 paths load the viewer and end there. Only the other-tab path
    ''' without Special Function 99 falls through to the second Try, which uses the selected_running
    ''' and selected_planned slot indexes.
    ''' </summary>
    Private Sub document_menu_Click(sender As Object, e As EventArgs) Handles document_menu.Click
        Dim i_planned_index As Integer
        Dim bolCard_loaded As Boolean = False

        Try
            ' Show historical documents, if requested.
            If Me.tabeTouch.SelectedTab.Name = Me.tabpHistorical_orders.Name Then
                ' When exactly one historical row is not marked, the selection is cleared but the
                ' viewer is still loaded; the Return runs through the Finally below.
                If verify_single_row_marked(Me, ucHistorical_orders, tlFensavo.Tl(4395), True) = False Then
                    Me.strDocument_card_no = ""
                    strLast_part_no_selected = ""
                    Me.strLast_op_selected = ""
                    Me.bolLast_last_op_selected = False
                    bolCard_loaded = load_document_viewer()

                    If bolCard_loaded = True Then
                        Me.tabeTouch.SelectTab(Me.tabpDocument)
                    End If
                    Return
                End If
                ' Historical
                Me.strDocument_card_no = Me.ucHistorical_orders.get_selected_rows()(0)("card_no")
                strLast_part_no_selected = Me.ucHistorical_orders.get_selected_rows()(0)("part_no")
                Me.strLast_op_selected = Me.ucHistorical_orders.get_selected_rows()(0)("op_number")

                bolCard_loaded = load_document_viewer()

                If bolCard_loaded = True Then
                    Me.tabeTouch.SelectTab(Me.tabpDocument)
                End If

                Exit Sub

                ' Find the selected running order and assign the information.
            Else
                ' On the running tab the viewer is loaded whether or not a row was marked; without
                ' a mark the card, part and operation are blank.
                If Me.tabeTouch.SelectedTab.Name = Me.tabpRunning_orders.Name Then
                    If verify_single_row_marked(Me, ucRunning_orders, tlFensavo.Tl(4395), True) = False Then
                        Me.strDocument_card_no = ""
                        strLast_part_no_selected = ""
                        Me.strLast_op_selected = ""
                    Else
                        Me.strDocument_card_no = Me.ucRunning_orders.get_selected_rows()(0)("card_no")
                        strLast_part_no_selected = Me.ucRunning_orders.get_selected_rows()(0)("part_no")
                        Me.strLast_op_selected = Me.ucRunning_orders.get_selected_rows()(0)("op_number")
                    End If
                    bolCard_loaded = load_document_viewer()

                    If bolCard_loaded = True Then
                        Me.tabeTouch.SelectTab(Me.tabpDocument)
                    End If

                    Exit Sub
                Else
                    ' On any other tab the screen flags are reset; setting the control timer's
                    ' Enabled to False and then True restarts its interval.
                    Me.strDocument_card_no = ""
                    Me.back_to_main_tab.Enabled = True
                    Me.tmrControl.Enabled = False
                    Me.tmrControl.Enabled = True

                    Me.bolPallet = False
                    Me.bolEnter_scrap = False
                    Me.bolScrap_history = False
                    Me.bolHistory = False
                    Me.bolStopreason_by_group_show = False

                    ' With Special Function 99 active, a planned row must be selected and its
                    ' first visible cell must be painted green; otherwise message 2570 is shown
                    ' and nothing loads.
                    If Me.special_function99_status = "active" Then
                        Me.lblScrap_good_qty.Text = ""
                        Dim row_selected As DataRow = Me.ucPlanned_orders.get_selected_row()
                        If IsNothing(row_selected) Then
                            MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                            Exit Sub
                        End If
                        ' Reads the back colour the grid actually rendered for the first visible
                        ' column of the first selected row.
                        Dim highlighColor = CType(ucPlanned_orders.gvGrid_view.GetViewInfo(), DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo).GetGridCellInfo(ucPlanned_orders.gvGrid_view.GetSelectedRows()(0), ucPlanned_orders.gvGrid_view.VisibleColumns(0)).Appearance.BackColor
                        If highlighColor <> Color.Green Then
                            MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                            Exit Sub
                        End If
                        ' CHECK STATUS  Special Function 99
                        Me.strSF99_selected_card = row_selected.Item("card_no")
                        Me.strDocument_card_no = Me.strSF99_selected_card
                        bolCard_loaded = load_document_viewer()


                        If bolCard_loaded = True Then
                            Me.tabeTouch.SelectTab(Me.tabpDocument)
                        End If

                        Exit Sub
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any failure while choosing the order shows the same message as a missing selection
            ' and ends the handler.
            MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            Exit Sub
        Finally
            ' The Finally runs on every exit from the first block, the Return and Exit Sub paths
            ' included, so the enable done for other tabs does not last past this block.
            Me.back_to_main_tab.Enabled = False
        End Try

        Try
            ' Show the selected order.
            If selected_running > 0 Then
                ' Without multiple running orders, the first slot is always used, whatever was
                ' selected.
                If Not bolMulti_orders Then
                    selected_running = 1
                End If

                ' Calculate the row.
                If selected_running = 1 Then
                    Me.strDocument_card_no = r_cardno(1)
                    Me.strDocument_part_no = r_part_no(1)
                End If
                If selected_running = 2 Then
                    Me.strDocument_card_no = r_cardno(2)
                    Me.strDocument_part_no = r_part_no(2)
                End If

                ' An explicit running-order choice overrides slots 1 and 2 with
                ' intChoose_running_orders as the array index.
                If bolChoose_running_orders Then
                    Me.strDocument_card_no = r_cardno(intChoose_running_orders)
                    Me.strDocument_part_no = r_part_no(intChoose_running_orders)
                End If

                bolCard_loaded = load_document_viewer()


            ElseIf selected_planned > 0 Then
                ' Calculate the planned order.
                Select Case selected_planned
                    ' Planned slots 1 to 5 are offsets from first_planned_order: with
                    ' first_planned_order 7 and selected_planned 3 the index is 9. Any other value
                    ' leaves the index at 0.
                    Case 1
                        i_planned_index = Me.first_planned_order
                    Case 2
                        i_planned_index = Me.first_planned_order + 1
                    Case 3
                        i_planned_index = Me.first_planned_order + 2
                    Case 4
                        i_planned_index = Me.first_planned_order + 3
                    Case 5
                        i_planned_index = Me.first_planned_order + 4
                End Select
                Me.strDocument_card_no = Me.p_cardno(i_planned_index)
                Me.strDocument_part_no = Me.p_part_no(i_planned_index)

                bolCard_loaded = load_document_viewer()
            End If


            ' With no card resolved, the list is still reloaded and the tab is switched on
            ' success, but the overview timer keeps running.
            If Me.strDocument_card_no = "" Then
                Me.strDocument_part_no = ""
                If load_document_viewer() Then
                    Me.tabeTouch.SelectTab(Me.tabpDocument)
                End If

                Exit Sub
            End If
            ' The overview update timer is stopped only when a card number was found.
            Me.tmrUpdate_overview.Enabled = False
            If bolCard_loaded = True Then
                Me.tabeTouch.SelectTab(Me.tabpDocument)
            End If


        Catch ex As Exception
            logg("Errors occurred in document_menu_click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The list shows paths from arrDocument, so the selected text is searched in that array to get
    ''' the index into the hash, type and notify arrays. Attempts follow a fixed order, and each
    ''' success ends the handler.
    ''' </summary>
    Private Sub btnDocument_viewer_Click(sender As Object, e As EventArgs) Handles btnDocument_viewer.Click
        Dim strPdf As String
        Dim i_doc_index As Integer
        Dim strExtension As String
        Dim strLink_target As String
        strLink_target = ""

        strPdf = Me.lstDocument.Text
        i_doc_index = Array.IndexOf(arrDocument, strPdf)
        logg("btnDocument_viewer_click entered, strPdf = " & strPdf)

        Try
            If strPdf <> "" Then
                strPdf = arrDocument(i_doc_index)
                logg("btnDocument_viewer_click entered, re-assigned strPdf = " & strPdf)
                Try
                    ' Paths starting with "http" are opened by the shell when Special Function 384
                    ' is active; otherwise they open in the embedded web control inside a
                    ' maximized dialog that has no control box.
                    If strPdf.StartsWith("http") Then
                        If special_function384_status = "active" Then
                            Process.Start(strPdf)
                            Exit Sub
                        End If
                        Dim empty_uc_form As frmEmpty_user_control_form = New frmEmpty_user_control_form()
                        Dim adobe_reader_uc As ucWeb_eTouch
                        Dim printer_settings As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings()

                        ' When document_printer is empty, the name from a new PrinterSettings,
                        ' which is the default printer, is passed to the web control.
                        adobe_reader_uc = New ucWeb_eTouch(strPdf, IIf(document_printer = "", printer_settings.PrinterName, document_printer))
                        empty_uc_form.Text = ""
                        empty_uc_form.ControlBox = False
                        adobe_reader_uc.Dock = DockStyle.Fill
                        adobe_reader_uc.Visible = True
                        empty_uc_form.Controls.Add(adobe_reader_uc)
                        empty_uc_form.WindowState = FormWindowState.Maximized
                        empty_uc_form.ShowDialog()
                        empty_uc_form.Close()
                        empty_uc_form.Dispose()
                        Exit Sub

                    End If
                Catch ex As Exception
                    ' A failure here is only logged, and the same path then goes on to the archive
                    ' and local-file branches.
                    logg("Errors occurred in btnDocument_viewer_click, trying to open a website " & vbNewLine &
                         strPdf & "Message : " & ex.Message)
                End Try


                ' The archive download ends the handler only when it returns True; otherwise the
                ' local branches are tried.
                If special_function316_status = "active" Then
                    If DownloadAndShowDocument(strPdf) Then
                        Exit Sub
                    End If
                End If


                ' If the associated program cannot start, the user is asked. Answering No ends the
                ' handler; Yes carries on to the extension-based handling below.
                If special_function191_status = "active" Then
                    If Not run_file_with_associated_program(strPdf) Then
                        logg("btnDocument_viewer_Click, failed starting file with associated program, [" & strPdf & "]")
                        If MsgBox(tlFensavo.Tl(4398), MsgBoxStyle.YesNo + MsgBoxStyle.Question, StrApp) = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    Else
                        Exit Sub
                    End If
                End If


                If Not File.Exists(strPdf) Then

                    MsgBox(tlFensavo.Tl(1237) + "! " + strPdf, MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                Else
                    ' Takes the last four characters: for "C:\d\a.pdf" (length 10) Mid starts at 7
                    ' and gives ".pdf". For "b.xlsx" it gives "xlsx", which the Contains("xls")
                    ' test still matches.
                    strExtension = Mid(strPdf, Len(strPdf) - 3, 4)
                    ' The pdf test ignores case; the ".lnk" test below compares case as written.
                    If UCase(strExtension) = UCase(".pdf") Then
                        Try
                            logg("Loading document [" & strPdf & "]")
                            frmDocument_viewer.devPDFDocument_viewer.LoadDocument(strPdf)
                            If special_function118_status = "active" Then
                                frmDocument_viewer.bolPrompt_for_printer = True
                            Else
                                frmDocument_viewer.bolPrompt_for_printer = False
                            End If
                            ' The hashes, change-notify flag and type are passed from the same
                            ' index found in arrDocument, so the viewer can compare document
                            ' versions.
                            frmDocument_viewer.strNew_hash = arrDocument_current_hash(i_doc_index)
                            frmDocument_viewer.strOld_hash = arrDocument_latest_hash(i_doc_index)
                            frmDocument_viewer.bolNotify_on_change = arrDocument_notify_on_change(i_doc_index)
                            frmDocument_viewer.strDocument_type = arrDocument_type(i_doc_index)
                            frmDocument_viewer.strMachine_id = strMachine_id
                            frmDocument_viewer.strEmployee_number = StrEmployee
                            frmDocument_viewer.setup_component("pdf")
                            frmDocument_viewer.ShowDialog()
                        Catch ex As Exception
                            MsgBox(tlFensavo.Tl(929) + "! " + tlFensavo.Tl(1235) + "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                        End Try
                    ElseIf strExtension = ".lnk" Then
                        If File.Exists(strPdf) Then
                            ' Resolves the shortcut target through the Windows Script Host. A
                            ' target whose last three characters are "pdf" is loaded directly
                            ' without setup_component or the printer flag; any other target is
                            ' opened by starting the shortcut itself.
                            Dim file_type As String = CType((New IWshRuntimeLibrary.WshShellClass()).CreateShortcut(strPdf), IWshRuntimeLibrary.IWshShortcut).TargetPath
                            strLink_target = file_type

                            If Strings.Right(file_type, 3) = "pdf" Then
                                logg("Loading document [" & strPdf & "]")
                                frmDocument_viewer.devPDFDocument_viewer.LoadDocument(file_type)
                                frmDocument_viewer.ShowDialog()
                            Else
                                Call Process.Start(strPdf)
                            End If
                        End If

                    ElseIf strExtension.Contains("xls") Then
                        Dim excel_viewer As frmExcel_viewer = New frmExcel_viewer()
                        ' Spreadsheets are loaded into the spreadsheet control of the shared
                        ' document viewer form.
                        frmDocument_viewer.sscExcelviewer.LoadDocument(strPdf)
                        frmDocument_viewer.setup_component("xls")
                        frmDocument_viewer.ShowDialog()

                    Else
                        Try
                            Dim plocProcessLoader As Process = New Process()
                            logg("Loading document [" & strPdf & "]")
                            ' Files of any other type are started as a process, with their path as
                            ' the file name, through Loader.StrLocalExeFile.
                            Loader.StrLocalExeFile = strPdf
                            plocProcessLoader.StartInfo.FileName = Loader.StrLocalExeFile
                            plocProcessLoader.Start()
                        Catch ex As Exception
                            MsgBox(tlFensavo.Tl(1236) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                        End Try
                    End If
                End If
            End If


            ' After local handling, the list is rebuilt from the server. Every earlier success
            ' path exits before reaching this line.
            load_document_viewer(True)
        Catch ex As Exception
            logg("Error load_document_viewer(), " + ex.Message)
            ' When the failing path was a shortcut with a resolved target, that target is added to
            ' the error text.
            MsgBox(tlFensavo.Tl(929) + "!" + vbNewLine + vbNewLine + tlFensavo.Tl(1372) + " : " + ex.Message() + IIf(strExtension = ".lnk" And strLink_target <> "", vbNewLine & "Target file : " & strLink_target, ""), MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the file from the provided path using the file archive function.
    ''' </summary>
    Private Function DownloadAndShowDocument(strPath As String) As Boolean
        ' Downloaded bytes are copied into a memory stream for the viewers. True is returned only
        ' when a pdf or spreadsheet was shown; other types are started from the path and return
        ' False, so the caller goes on to its later branches.
        Dim fileStream As MemoryStream = Nothing

        Try
            ' If DownloadDocument returns Nothing, reading its Length throws, and the bare Catch
            ' turns that into False.
            Dim fileData As Byte() = DownloadDocument(strPath)
            fileStream = New MemoryStream()
            fileStream.Write(fileData, 0, fileData.Length)
            ' Rewinds after the write so the viewers read from the first byte.
            fileStream.Position = 0

            If fileStream Is Nothing Then
                Return False
            End If


            ' The type is judged from the path with case ignored; a spreadsheet needs ".xls"
            ' anywhere in the path, not only at the end.
            If UCase(strPath).EndsWith(UCase(".pdf")) Then
                Try
                    frmDocument_viewer.devPDFDocument_viewer.LoadDocument(fileStream)
                    If special_function118_status = "active" Then
                        frmDocument_viewer.bolPrompt_for_printer = True
                    Else
                        frmDocument_viewer.bolPrompt_for_printer = False
                    End If
                    frmDocument_viewer.strMachine_id = strMachine_id
                    frmDocument_viewer.strEmployee_number = StrEmployee
                    frmDocument_viewer.setup_component("pdf")
                    frmDocument_viewer.ShowDialog()
                    Return True
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(929) + "! " + tlFensavo.Tl(1235) + "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                    Return False
                End Try
            ElseIf UCase(strPath).Contains(UCase(".xls")) Then
                Dim excel_viewer As frmExcel_viewer = New frmExcel_viewer()
                frmDocument_viewer.sscExcelviewer.LoadDocument(fileStream)
                frmDocument_viewer.setup_component("xls")
                frmDocument_viewer.ShowDialog()
                Return True
            Else
                Try
                    Dim plocProcessLoader As Process = New Process()
                    logg("Loading document [" & strPath & "]")
                    Loader.StrLocalExeFile = strPath
                    plocProcessLoader.StartInfo.FileName = Loader.StrLocalExeFile
                    plocProcessLoader.Start()
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(1236) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
                End Try
                Return False
            End If
        Catch
            Return False
        Finally
            ' Runs on every return; ShowDialog has already returned, so the viewer is closed
            ' before the stream is disposed.
            If Not fileStream Is Nothing Then
                fileStream.Dispose()
                fileStream = Nothing
            End If
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Asks the file-archive service for the path, sending machine_id as the user name. The
    ''' file_data field of the first row of the first table is returned as the bytes. Nothing is
    ''' returned when the reply is invalid or has no rows.
    ''' </summary>
    Private Function DownloadDocument(strPath As String) As Byte()
        Dim json As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_file_archive)
        json.AddValue("username", machine_id)
        json.AddValue("source", "file_archive")
        json.AddValue("feature", "get_file")
        json.AddValue("path", strPath)

        Dim returnData As FensavoReturnData = json.Execute
        If Not returnData.ValidReturnData Then
            logg("Failed to download file: " & strPath)
            Return Nothing
        End If

        Dim returnValue As DataSet = returnData.GetReturnValue()
        If returnValue IsNot Nothing AndAlso returnValue.Tables.Count > 0 AndAlso returnValue.Tables(0).Rows.Count > 0 Then
            Return returnValue.Tables(0).Rows(0)("file_data")
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Leaves the document tab and restarts the control timer's interval by toggling it off and on.
    ''' </summary>
    Private Sub btnDocument_viewer_cancel_Click(sender As Object, e As EventArgs) Handles btnDocument_viewer_cancel.Click
        show_tab(False)
        Me.tmrControl.Enabled = False
        Me.tmrControl.Enabled = True
    End Sub

    ''' <summary>
    ''' Owner-draws each entry in a 27-point sans-serif font created and disposed per item. The
    ''' caption comes from the description array, not from the path the list holds.
    ''' </summary>
    Private Sub lstDocument_DrawItem(sender As Object, e As DrawItemEventArgs) Handles lstDocument.DrawItem
        Dim font_size As Single = 27
        Try
            Dim font_Family As FontFamily = FontFamily.GenericSansSerif()
            Dim font As Font

            e.DrawBackground()
            If e.Index <> -1 Then
                font = New Font(font_Family, font_size, FontStyle.Regular)
                ' Text is taken from arrDocument_text at the array index of the listed path. A missing brush falls
                ' back to black.
                Dim i_doc_index As Integer = Array.IndexOf(arrDocument, lstDocument.Items(e.Index).ToString)
                e.Graphics.DrawString(arrDocument_text(i_doc_index), font, IIf(IsNothing(brDocument(i_doc_index)), Brushes.Black, brDocument(i_doc_index)), e.Bounds.X, e.Bounds.Y)
                font.Dispose()
            End If

            e.DrawFocusRectangle()
        Catch ex As Exception
            logg("Errors occurred in lstDocument_DrawItem, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes two server calls: order documents by strLast_card_no_selected, and manually linked
    ''' files by part, tool, part type and card. The results are merged into the parallel arrays,
    ''' drawings first, then documents. Returns False when neither reply has rows or an exception is
    ''' logged; otherwise True.
    ''' </summary>
    Private Function new_load_document_viewer(Optional reload As Boolean = False) As Boolean
        Dim strProgress As String = ""
        Try
            Dim temp_documents As New DataSet()
            Dim temp_drawings As New DataSet()
            Dim document_count As Integer = 0
            Dim i_documents = 0

            Dim query As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_order_documents)
            Dim response As FensavoReturnData = New FensavoReturnData

            query.AddValue("machine_id", strMachine_id)
            query.AddValue("card_no", strLast_card_no_selected)
            response = query.Execute()

            temp_documents = response.GetReturnValue()

            Dim query2 As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_manually_linked_files)
            Dim response2 As FensavoReturnData

            query2.AddValue("machine_id", strMachine_id)
            query2.AddValue("part_no", strLast_part_no_selected)
            query2.AddValue("tool_id", strlast_tool_id_selected)
            query2.AddValue("part_id", strLast_part_type_id_selected)
            query2.AddValue("card_no", strLast_card_no_selected)
            response2 = query2.Execute()

            temp_drawings = response2.GetReturnValue()

            ' Checked after both queries and before the list is cleared.
            If lstDocument Is Nothing Then
                Throw New NullReferenceException("lstDocument is not initialized.")
            End If

            lstDocument.Items.Clear()
            If ds_is_valid(temp_drawings) Then
                document_count += temp_drawings.Tables(0).Rows.Count
            End If
            If ds_is_valid(temp_documents) Then
                document_count += temp_documents.Tables(0).Rows.Count
            End If

            ' With no rows from either reply, the list stays cleared and False is returned.
            If document_count <= 0 Then
                Return False
            End If

            ' ReDim sets the upper bound, so each array holds count plus one slots: 2 drawings and
            ' 3 documents give indices 0 to 5, with 0 to 4 filled.
            ReDim arrDocument(document_count)
            ReDim arrDocument_text(document_count)
            ReDim arrDocument_latest_hash(document_count)
            ReDim arrDocument_type(document_count)
            ReDim arrDocument_current_hash(document_count)
            ReDim arrDocument_notify_on_change(document_count)
            ReDim brDocument(document_count)

            If ds_is_valid(temp_drawings) Then
                For Each row As DataRow In temp_drawings.Tables(0).Rows
                    ' Guards the shared index so rows never go past the counted total.
                    If i_documents >= document_count Then
                        Exit For
                    End If
                    ' Linked-file rows use document_link and document_description; DBNull becomes
                    ' an empty string.
                    arrDocument(i_documents) = If(IsDBNull(row("document_link")), "", row("document_link"))
                    arrDocument_text(i_documents) = If(IsDBNull(row("document_description")), "", row("document_description"))
                    arrDocument_latest_hash(i_documents) = ""
                    arrDocument_current_hash(i_documents) = ""
                    arrDocument_notify_on_change(i_documents) = False
                    arrDocument_type(i_documents) = ""
                    brDocument(i_documents) = Brushes.Black
                    ' Empty paths and a lone backslash stay in the arrays, keeping indices
                    ' aligned, but are not listed. Duplicate paths are listed once, and later
                    ' lookups find the first array entry with that path.
                    If Not String.IsNullOrEmpty(arrDocument(i_documents).ToString) AndAlso Trim(arrDocument(i_documents).ToString) <> "\" Then
                        add_unique_item_to_listbox(lstDocument, arrDocument(i_documents).ToString)
                    End If

                    i_documents += 1
                Next
            End If

            If ds_is_valid(temp_documents) Then
                For Each row As DataRow In temp_documents.Tables(0).Rows
                    If i_documents >= document_count Then
                        Exit For
                    End If
                    ' Order-document rows use document_path and description instead of the
                    ' linked-file column names.
                    arrDocument(i_documents) = If(IsDBNull(row("document_path")), "", row("document_path"))
                    arrDocument_text(i_documents) = If(IsDBNull(row("description")), "", row("description"))
                    arrDocument_latest_hash(i_documents) = ""
                    arrDocument_current_hash(i_documents) = ""
                    arrDocument_notify_on_change(i_documents) = False
                    arrDocument_type(i_documents) = ""
                    brDocument(i_documents) = Brushes.Black
                    If Not String.IsNullOrEmpty(arrDocument(i_documents).ToString) AndAlso Trim(arrDocument(i_documents).ToString) <> "\" Then
                        add_unique_item_to_listbox(lstDocument, arrDocument(i_documents).ToString)
                    End If

                    i_documents += 1
                Next
            End If
            Return True
        Catch ex As Exception
            logg("Exception in new_load_document_viewer, message : " & ex.ToString & vbNewLine & "Progress : " & strProgress)

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Passes the flag straight through to new_load_document_viewer, which the other handlers reach
    ''' only by this name.
    ''' </summary>
    Private Function load_document_viewer(Optional reaload As Boolean = False) As Boolean
        Return new_load_document_viewer(reaload)

    End Function
    ''' <summary>
    ''' True when every element is Nothing, empty or whitespace, and also for an empty array. A
    ''' Nothing array makes For Each throw; that is logged and True is returned.
    ''' </summary>
    Private Function string_array_is_empty(ByVal arrString() As String) As Boolean
        Try
            For Each strValue As String In arrString
                If Not String.IsNullOrEmpty(strValue) AndAlso Not String.IsNullOrWhiteSpace(strValue) Then Return False
            Next
        Catch ex As Exception
            logg("Exception occurred in in string_array_is_empty, message : " & ex.Message)
        End Try
        Return True
    End Function

End Class
