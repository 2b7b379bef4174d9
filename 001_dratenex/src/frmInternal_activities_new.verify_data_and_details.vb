' Loads lookup and standard-value data on background workers and applies it to the checklist grid,
' opens a single activity-details window, and finds the PDF settings for the selected grid row.
' Each DoWork handler only calls the web service and stores the result in a shared dataset field.
' Its RunWorkerCompleted handler then reads that field on the UI thread to build dictionaries or
' to update gvLines. The contains_ lookups work only after the verify-data completed handler has
' built the dictionaries. Standard values fill empty rows and add commits to queueRow_updates,
' while frmDetails is kept to one instance at a time.
Imports DevExpress.XtraPrinting.BarCode
Imports Advantech.Adam.ReportPreviewer
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Spreadsheet
Imports NCalc
Imports Newtonsoft.Json
Imports Okuma.ToolDataSystem.ToolInventorySystem

Partial Public Class frmInternal_activities_new
    Inherits Form

#Region "Variables"

#End Region

#Region "Verify Daata"
    ''' <summary>
    ''' Runs on the worker thread and only fetches the two datasets into shared fields for the
    ''' completed handler. A failed call is logged, and the fields keep whatever they held before.
    ''' </summary>
    Private Sub bgwLoad_verify_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_verify_data.DoWork
        Try
            dsPart_no = objws.fensavo_get_object_parts_list_3_0(StrCompany_id, StrCompany_key)
            dsWork_order = objws.fensavo_get_unique_work_order_no(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_verify_data_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork and rebuilds both dictionaries from scratch, so a reload
    ''' replaces every old entry. Keys are trimmed text and rows with a null key or record_no are
    ''' skipped. For a duplicate key the first row wins: " A1 " with record 5 followed by "A1" with
    ''' record 9 gives A1 → 5. An invalid dataset leaves that dictionary empty.
    ''' </summary>
    Private Sub bgwLoad_verify_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_verify_data.RunWorkerCompleted
        Try
            dictPart_no = New Dictionary(Of String, Integer)
            If ds_is_valid(dsPart_no) Then
                For Each row As DataRow In dsPart_no.Tables(0).Rows
                    ' The ContainsKey check on the trimmed key is needed because Add throws on a
                    ' duplicate, and that throw would abort the rest of the loop.
                    If Not IsDBNull(row("record_no")) AndAlso
                            Not IsDBNull(row("part_no")) AndAlso
                            Not dictPart_no.ContainsKey(row("part_no").ToString.Trim) Then dictPart_no.Add(row("part_no").ToString.Trim, row("record_no"))
                Next
            End If

            ' The work-order map follows the same trim, skip-null and first-wins rules as the part
            ' map.
            dictWork_order_no = New Dictionary(Of String, Integer)
            If ds_is_valid(dsWork_order) Then
                For Each row As DataRow In dsWork_order.Tables(0).Rows
                    If Not IsDBNull(row("record_no")) AndAlso
                        Not IsDBNull(row("work_order_no")) AndAlso
                        Not dictWork_order_no.ContainsKey(row("work_order_no").ToString.Trim) Then dictWork_order_no.Add(row("work_order_no").ToString.Trim, row("record_no"))
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_verify_data_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lookup is exact and case-sensitive against trimmed keys, so callers must pass trimmed
    ''' text. If the dictionary has not been built yet, ContainsKey on Nothing throws, and the empty
    ''' Catch turns that into False.
    ''' </summary>
    Private Function contains_work_order(work_order_no As String) As Boolean
        Try
            Return dictWork_order_no.ContainsKey(work_order_no)
        Catch : End Try
        Return False
    End Function

    ''' <summary>
    ''' Follows the same rules as contains_work_order: the key must be exact and trimmed, and it
    ''' returns False before the part dictionary exists.
    ''' </summary>
    Private Function contains_part_no(part_no As String) As Boolean
        Try
            Return dictPart_no.ContainsKey(part_no)
        Catch : End Try
        Return False
    End Function
#End Region

#Region "Load standard entered values"
    ''' <summary>
    ''' The field is cleared first so that a failed fetch leaves Nothing rather than data from an
    ''' earlier activity. intRecord_link selects which activity's standard values are fetched.
    ''' </summary>
    Private Sub bgwLoad_standard_entered_value_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_standard_entered_value.DoWork
        Try
            dsStandard_entered_values = Nothing
            dsStandard_entered_values = objws.fensavo_get_internal_activity_checklist_standard_entered_value(StrCompany_id, StrCompany_key, intRecord_link)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_standard_entered_value_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For each stored standard value, every gvLines row with the same record_no is considered.
    ''' Only rows whose entered_value is empty and where IsRowLocked is false get filled, so values
    ''' the user has already entered are never overwritten. Each filled row gets a recomputed status
    ''' and lock flag and is queued for commit.
    ''' </summary>
    Private Sub bgwLoad_standard_entered_value_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_standard_entered_value.RunWorkerCompleted
        Try
            If ds_is_valid(dsStandard_entered_values) Then
                For Each row As DataRow In dsStandard_entered_values.Tables(0).Rows
                    If Not IsDBNull(row("entered_value")) Then
                        Dim intRecord_no As Integer = row("record_no")
                        Dim strEntered_value As String = row("entered_value")

                        If Not String.IsNullOrEmpty(strEntered_value) Then
                            ' This is a linear scan over all data rows for each standard value, so
                            ' a record_no that appears on several rows fills each of them.
                            For i As Integer = 0 To gvLines.DataRowCount - 1
                                Dim record_no As Integer = gvLines.GetRowCellValue(i, "record_no")
                                If record_no = intRecord_no Then

                                    Dim row_entered_value As String
                                    Try
                                        ' Assigning a DBNull cell to a String throws, and the
                                        ' Catch treats that case as an empty value.
                                        row_entered_value = gvLines.GetRowCellValue(i, "entered_value")
                                    Catch ex As Exception
                                        row_entered_value = ""
                                    End Try

                                    If String.IsNullOrEmpty(row_entered_value) Then
                                        Dim checklist_row_locked As Boolean
                                        Try
                                            ' This lock flag comes from the row's
                                            ' lock_after_standard_value column, with null meaning
                                            ' False. It is separate from the IsRowLocked check
                                            ' below, which decides whether the row may be filled
                                            ' at all.
                                            checklist_row_locked = IIf(IsDBNull(gvLines.GetRowCellValue(i, "lock_after_standard_value")), False, gvLines.GetRowCellValue(i, "lock_after_standard_value"))
                                        Catch ex As Exception
                                            checklist_row_locked = False
                                        End Try

                                        If Not IsRowLocked(i) Then
                                            Try
                                                ' A numeric value is stored with two decimals in the
                                                ' current culture, so 3.5 becomes "3.50". If
                                                ' StringToDouble throws, the raw text is stored
                                                ' unchanged.
                                                gvLines.SetRowCellValue(i, "entered_value", StringToDouble(strEntered_value).ToString("N2"))
                                            Catch ex As Exception
                                                gvLines.SetRowCellValue(i, "entered_value", CStr(strEntered_value))
                                            End Try

                                            ' A value of zero never locks the row, even when
                                            ' lock_after_standard_value is set. "0.00" passes
                                            ' IsNumeric and compares equal to 0.
                                            If IsNumeric(gvLines.GetRowCellValue(i, "entered_value")) AndAlso gvLines.GetRowCellValue(i, "entered_value") = 0 Then
                                                checklist_row_locked = False
                                            End If

                                            ' The status must be computed after entered_value is
                                            ' set so that calculate_row_status sees the new value.
                                            Dim checklist_status As Integer = calculate_row_status(i)

                                            gvLines.SetRowCellValue(i, "checklist_status", checklist_status)
                                            gvLines.SetRowCellValue(i, "checklist_row_locked", checklist_row_locked)

                                            ' The commit carries the row's record_no, the
                                            ' formatted value that was stored in the grid, the
                                            ' employee, the new status, the current time and the
                                            ' lock flag.
                                            queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id,
                                                             StrCompany_key,
                                                             record_no,
                                                             gvLines.GetRowCellValue(i, "entered_value"),
                                                             strEmployee_number,
                                                             checklist_status,
                                                             Now,
                                                             checklist_row_locked,
                                                             False))
                                        End If
                                    End If

                                End If
                            Next
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_standard_entered_value_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Detailed information"
    ''' <summary>
    ''' One handler serves the DetailedInformationPressed events of all six input controls. If a
    ''' details window is already open, it is only brought to the front. Otherwise the activity info
    ''' is fetched synchronously on the UI thread and only its first row is used. The window opens
    ''' only when card_no, p_order and machine_id are all present. A null p_order becomes the -1
    ''' sentinel, and every other case shows an information message.
    ''' </summary>
    Public Sub DetailedInformationPressed() Handles measurement_input.DetailedInformationPressed, text_input.DetailedInformationPressed, keypad.DetailedInformationPressed, timestamp.DetailedInformationPressed, yes_no_pad.DetailedInformationPressed, file_scanner.DetailedInformationPressed
        Try
            If frmDetails Is Nothing Then
                Dim dsActivity_information As DataSet = objws.fensavo_get_internal_activity_info(StrCompany_id, StrCompany_key, intRecord_link)
                If ds_is_valid(dsActivity_information) Then
                    Dim strCard_no As String = IIf(IsDBNull(dsActivity_information.Tables(0).Rows(0)("card_no")), "", dsActivity_information.Tables(0).Rows(0)("card_no"))
                    Dim intP_order As Integer = IIf(IsDBNull(dsActivity_information.Tables(0).Rows(0)("p_order")), -1, dsActivity_information.Tables(0).Rows(0)("p_order"))
                    Dim strMachine_id As String = IIf(IsDBNull(dsActivity_information.Tables(0).Rows(0)("machine_id")), "", dsActivity_information.Tables(0).Rows(0)("machine_id"))

                    If Not String.IsNullOrEmpty(strCard_no) AndAlso
                            intP_order <> -1 AndAlso
                            Not String.IsNullOrEmpty(strMachine_id) Then
                        frmDetails = New frmInternal_activity_details(strCard_no, intP_order, strMachine_id)
                        ' Show(Me) makes the details window owned by this form without blocking
                        ' it.
                        frmDetails.Show(Me)
                    Else
                        JalvonorBoxTouch("Aktivitet " & intRecord_link.ToString & " är ej bunden till en tillverkningsorder.", frmJalvonorBoxTouch.Type.Information, "Aktivitet")
                    End If
                Else
                    JalvonorBoxTouch("Ingen information hittades för aktivitet " & intRecord_link.ToString, frmJalvonorBoxTouch.Type.Information, "Aktivitet")
                End If
            Else
                frmDetails.BringToFront()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - DetailedInformationPressed, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handles FormClosed. Disposing the window and setting the field to
    ''' Nothing is what lets the next DetailedInformationPressed create a new window instead of
    ''' calling BringToFront on a closed one.
    ''' </summary>
    Public Sub frmDetails_FormClosing(sender As Object, e As FormClosedEventArgs) Handles frmDetails.FormClosed
        Try
            frmDetails.Dispose()
            frmDetails = Nothing
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - frmDetails_FormClosing, message: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "PDF"
    ''' <summary>
    ''' Looks for a document in three steps. First it checks the selected row's document_link. Next
    ''' it takes the nearest earlier row that has one, for example row 2 when row 4 is selected and
    ''' has none. Last it uses the selected row's master_document_link, and only this case sets the
    ''' final flag to True. Missing zoom and scroll values fall back to the sngStandard_pdf_
    ''' defaults. The result is Nothing when no document is found or when there is no selected row,
    ''' because indexing an empty GetSelectedRows throws and is caught.
    ''' </summary>
    Private Function getPdfForCurrentRow() As PDFSettings
        Dim pdfSettings As PDFSettings = Nothing
        Try
            Dim intDocument_link As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "document_link")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "document_link"))
            Dim strPdf_name As String
            Dim sngVertical_scroll, sngHorizontal_scroll, sngZoom As Single
            Dim intRow_number, intRow_record_link, intRow_record_no As Integer

            ' -1 stands for a null document_link, meaning this row has no document of its own.
            If intDocument_link <> -1 Then
                strPdf_name = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "pdf_name")), "", gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "pdf_name"))
                sngZoom = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "zoom")), sngStandard_pdf_zoom, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "zoom"))
                sngHorizontal_scroll = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "horizontal_scroll")), sngStandard_pdf_horizontal_scroll, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "horizontal_scroll"))
                sngVertical_scroll = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "vertical_scroll")), sngStandard_pdf_vertical_scroll, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "vertical_scroll"))
                intRow_number = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "row_number")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "row_number"))
                intRow_record_no = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_no")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_no"))
                intRow_record_link = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_link")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_link"))
                pdfSettings = New PDFSettings(gvLines.GetSelectedRows()(0), intRow_record_no, intDocument_link, intRow_record_link, intRow_number, strPdf_name, sngVertical_scroll, sngHorizontal_scroll, sngZoom, False)
            End If

            ' The scan starts at the selected row and walks upward to row 0, returning the first
            ' row with a link. When row 0 is selected, the > 0 test skips the scan, since that row
            ' was already checked above.
            If pdfSettings Is Nothing AndAlso gvLines.GetSelectedRows()(0) > 0 Then
                For intRow As Integer = gvLines.GetSelectedRows()(0) To 0 Step -1
                    intDocument_link = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "document_link")), -1, gvLines.GetRowCellValue(intRow, "document_link"))
                    If intDocument_link <> -1 Then
                        strPdf_name = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "pdf_name")), "", gvLines.GetRowCellValue(intRow, "pdf_name"))
                        sngZoom = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "zoom")), sngStandard_pdf_zoom, gvLines.GetRowCellValue(intRow, "zoom"))
                        sngHorizontal_scroll = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "horizontal_scroll")), sngStandard_pdf_horizontal_scroll, gvLines.GetRowCellValue(intRow, "horizontal_scroll"))
                        sngVertical_scroll = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "vertical_scroll")), sngStandard_pdf_vertical_scroll, gvLines.GetRowCellValue(intRow, "vertical_scroll"))
                        intRow_number = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "row_number")), -1, gvLines.GetRowCellValue(intRow, "row_number"))
                        intRow_record_no = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "record_no")), -1, gvLines.GetRowCellValue(intRow, "record_no"))
                        intRow_record_link = IIf(IsDBNull(gvLines.GetRowCellValue(intRow, "record_link")), -1, gvLines.GetRowCellValue(intRow, "record_link"))
                        ' The settings record the handle of the row where the document was found,
                        ' not the selected row.
                        pdfSettings = New PDFSettings(intRow, intRow_record_no, intDocument_link, intRow_record_link, intRow_number, strPdf_name, sngVertical_scroll, sngHorizontal_scroll, sngZoom, False)
                        Exit For
                    End If
                Next
            End If

            ' This fallback reads only the selected row, including its pdf_name, zoom and scroll
            ' values, and pairs them with the master link.
            If pdfSettings Is Nothing Then
                intDocument_link = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "master_document_link")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "master_document_link"))
                If intDocument_link <> -1 Then
                    strPdf_name = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "pdf_name")), "", gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "pdf_name"))
                    sngZoom = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "zoom")), sngStandard_pdf_zoom, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "zoom"))
                    sngHorizontal_scroll = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "horizontal_scroll")), sngStandard_pdf_horizontal_scroll, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "horizontal_scroll"))
                    sngVertical_scroll = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "vertical_scroll")), sngStandard_pdf_vertical_scroll, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "vertical_scroll"))
                    intRow_number = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "row_number")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "row_number"))
                    intRow_record_no = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_no")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_no"))
                    intRow_record_link = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_link")), -1, gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_link"))
                    pdfSettings = New PDFSettings(gvLines.GetSelectedRows()(0), intRow_record_no, intDocument_link, intRow_record_link, intRow_number, strPdf_name, sngVertical_scroll, sngHorizontal_scroll, sngZoom, True)
                End If
            End If

            Return pdfSettings
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - getPdfForCurrentRow, message: " & ex.Message)
        End Try
        ' This is reached only after an exception has been logged.
        Return Nothing
    End Function
#End Region
End Class
