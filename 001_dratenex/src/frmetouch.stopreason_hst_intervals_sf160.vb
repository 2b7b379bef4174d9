' Handles part of a touch-screen production form: it records which planned-order row the operator
' picked, opens settings and report dialogs, and reloads stop history for three time windows. It
' also keeps a pallet-flag good quantity equal to produced minus scrap, and prints work-order
' documents. Selections are kept in shared strLast_* fields, which the settings dialogs and
' clear_last_selected read or reset. Three background workers call the web service through objws
' off the UI thread, and any control access from them is pushed back through Invoke or
' BeginInvoke. tmrSF158 drives bgwSF158, and bgwSF166 fills dsMaterials before its
' RunWorkerCompleted handler binds that data to ucMaterials.
Imports System.IO
Imports System.Threading
Imports dratenex.modMaintenance
Imports dratenex.modProdmeeting
Imports System.Math
Imports DevExpress.XtraEditors.ViewInfo
Imports System.Web.Services
Imports Newtonsoft.Json
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Start of the current shift. bgwSF158_DoWork sends it to the SF158 query as text in the
    ''' "yyyy-MM-dd HH:mm:ss" format.
    ''' </summary>
    Public dtCurrent_shift_start_time As DateTime

    'SF158

    Private Sub ucPlanned_orders_row_selected(sender As Object, e As EventArgs) Handles ucPlanned_orders.RowSelected, ucPlanned_orders.RowClicked
        ' The selected row can be Nothing when no row is selected; the Else branch below covers
        ' that case.
        Dim objDr As DataRow = ucPlanned_orders.get_selected_row
        Try
            If Not IsNothing(objDr) Then
                If objDr.Table.Columns.Contains("part_type_id") Then
                    ' A part_type_id that is not numeric, such as DBNull or "abc", is stored as
                    ' -1. IIf evaluates both arguments before choosing one.
                    strLast_part_type_id_selected = IIf(IsNumeric(objDr("part_type_id")), objDr("part_type_id"), -1)
                End If

                If objDr.Table.Columns.Contains("work_order_no") Then
                    ' A DBNull work order becomes "", so later code sees an empty string instead
                    ' of DBNull.
                    strLast_wo_selected = IIf(IsDBNull(objDr("work_order_no")), "", objDr("work_order_no").ToString)
                End If
                ' card_no is read without a column check. Both card fields hold the same value
                ' after this line.
                strSF99_selected_card = objDr("card_no").ToString
                strLast_card_no_selected = strSF99_selected_card
                If objDr.Table.Columns.Contains("ManufactOrderLineNo") Then
                    ' Copies the order line number only when the grid's table has that column;
                    ' otherwise the earlier value is kept.
                    strLast_ManufactOrderLineNo = IIf(objDr.Table.Columns.Contains("ManufactOrderLineNo"), objDr("ManufactOrderLineNo"), "")
                End If


            Else
                ' With no row selected, only the part type (set to "-1") and the work order are
                ' reset. The card number and order line number keep their last values.
                strLast_part_type_id_selected = "-1"

                strLast_wo_selected = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in ucPlanned_orders_row_selected, message : " & ex.Message)
        End Try
    End Sub
    Private Sub other_menu_SF153_machine_Click(sender As Object, e As EventArgs) Handles other_menu_SF153_machine.Click
        ' Passes the machine and the last selected part number and part type, so the dialog opens
        ' for the current selection.
        Dim frm_machine_settings As New frmMachine_setting(strMachine_id, strLast_part_no_selected, strLast_part_type_id_selected, True)
        Try
            frm_machine_settings.ShowDialog(Me)
        Catch ex As Exception
            logg("Errors occurred in other_menu_SF153_machine_Click, message : " & ex.Message)
        Finally
            ' Disposing in Finally releases the modal form even when ShowDialog throws.
            frm_machine_settings.Dispose()
        End Try

    End Sub

    Private Sub other_menu_SF153_part_Click(sender As Object, e As EventArgs) Handles other_menu_SF153_part.Click
        Dim frm_part_settings As New frmPart_setting(strLast_part_no_selected, strLast_part_type_id_selected, True)
        Try
            frm_part_settings.ShowDialog(Me)
        Catch ex As Exception
            logg("Errors occurred in other_menu_SF153_part_Click, message : " & ex.Message)
        Finally
            frm_part_settings.Dispose()
        End Try

    End Sub

    Private Sub btnSF8_test_Click(sender As Object, e As EventArgs) Handles btnSF8_test.Click
        ' Calls the SF8 completion handler directly on the UI thread with Nothing for both sender
        ' and event arguments, without running the worker.
        bgwSpecial_function8_RunWorkerCompleted(Nothing, Nothing)
    End Sub


    Private Sub btnStopreason_hst_24h_Click(sender As Object, e As EventArgs) Handles btnStopreason_hst_24h.Click
        Try
            ' bolSUO picks the view: when it is False the stop-reason history is reloaded,
            ' otherwise the uncoded stops. The two sibling buttons use the same split for their
            ' own intervals.
            If Not bolSUO Then

                reload_stop_reason_history(stop_reason_history_alternative_interval.twentyfour_hours, False)
            Else
                reload_uncoded_stops(stop_reason_history_alternative_interval.twentyfour_hours)
            End If
        Catch ex As Exception
            logg("Errors occurred in btnStopreason_hst_24h_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnStopreason_hst_shift_minus_one_Click(sender As Object, e As EventArgs) Handles btnStopreason_hst_shift_minus_one.Click
        Try
            If Not bolSUO Then
                reload_stop_reason_history(stop_reason_history_alternative_interval.shift_minus_one, False)
            Else
                reload_uncoded_stops(stop_reason_history_alternative_interval.shift_minus_one)
            End If
        Catch ex As Exception
            logg("Errors occurred in btnStopreason_hst_shift_minus_one_Click, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnStopreason_hst_current_shift_Click(sender As Object, e As EventArgs) Handles btnStopreason_hst_current_shift.Click
        Try
            If Not bolSUO Then
                reload_stop_reason_history(stop_reason_history_alternative_interval.shift, False)
            Else
                reload_uncoded_stops(stop_reason_history_alternative_interval.shift)
            End If
        Catch ex As Exception
            logg("Errors occurred in btnStopreason_hst_current_shift_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every "last selected" field. Text fields become "", the counters become 0, and the
    ''' order index becomes -1. Here part type is reset to "" rather than the "-1" used when the
    ''' grid has no selected row.
    ''' </summary>
    Private Sub clear_last_selected()
        Try
            strLast_card_no_selected = ""
            strLast_part_desc_selected = ""
            strLast_part_no_selected = ""
            selected_planned = 0
            selected_running = 0
            strLast_op_selected = ""
            strLast_part_type_id_selected = ""
            strLast_selected_stop_stop_code = ""
            strLast_wo_selected = ""
            strLast_ManufactOrderLineNo = ""
            intLast_p_order_selected = -1
        Catch ex As Exception
            logg("Errors occurred in clear_last_selected, message : " & ex.Message)
        End Try
    End Sub


    Private Sub tlpHistorical_orders_Paint(sender As Object, e As PaintEventArgs) Handles tlpHistorical_orders.Paint

    End Sub


    Private Sub txtPallet_flag_good_qty_3_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_good_qty_3.TextChanged

    End Sub

    Private Sub txtPallet_flag_prod_qty_3_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_prod_qty_3.TextChanged
        Try
            ' Good = produced − scrap, recomputed only when both boxes hold numbers. For example,
            ' produced "100" and scrap "7.5" give 92.5. The scrap box handler repeats this, so
            ' editing either box updates the result.
            If IsNumeric(txtPallet_flag_prod_qty_3.Text) And IsNumeric(txtPallet_flag_scrap_qty_3.Text) Then
                txtPallet_flag_good_qty_3.Text = CDbl(txtPallet_flag_prod_qty_3.Text) - CDbl(txtPallet_flag_scrap_qty_3.Text)
            End If

        Catch ex As Exception
            logg("Errors occurred in txtPallet_flag_prod_qty_3_TextChanged, message : " & ex.Message)
        End Try
    End Sub

    Private Sub txtPallet_flag_scrap_qty_3_TextChanged(sender As Object, e As EventArgs) Handles txtPallet_flag_scrap_qty_3.TextChanged
        Try
            If IsNumeric(txtPallet_flag_prod_qty_3.Text) And IsNumeric(txtPallet_flag_scrap_qty_3.Text) Then
                txtPallet_flag_good_qty_3.Text = CDbl(txtPallet_flag_prod_qty_3.Text) - CDbl(txtPallet_flag_scrap_qty_3.Text)
            End If
        Catch ex As Exception
            logg("Errors occurred in txtPallet_flag_scrap_qty_3_TextChanged, message : " & ex.Message)
        End Try
    End Sub


    Private Sub tmrSF158_Tick(sender As Object, e As EventArgs) Handles tmrSF158.Tick
        Try
            ' The timer is stopped while a tick is handled, so a slow tick cannot overlap the next
            ' one.
            tmrSF158.Enabled = False
            ' Starting a worker that is already running would throw, so a busy worker just skips
            ' this cycle.
            If Not bgwSF158.IsBusy Then
                bgwSF158.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrSF158_Tick, message : " & ex.Message)
        End Try
        ' Polling resumes only while special_function158_status is "active". This check runs
        ' outside the Try, so an error above does not stop polling.
        If special_function158_status = "active" Then
            tmrSF158.Enabled = True
        End If
    End Sub

    Private Sub bgwSF158_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSF158.DoWork
        If bolbgwLogging Then
            logg("***bgwSF158_DoWork, doWork, start")
        End If
        Dim dsStuffing As New DataSet()
        Dim strSigned_in_employee_nr As String = ""
        Try
            ' Cleared before the call, so it stays empty if the lookup fails or finds no one.
            strFirst_signed_in_employee = ""
            Dim objJson_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_signed_in_at_machine)
            objJson_data.AddValue("machine_id", strMachine_id)

            Dim objReturn_data As FensavoReturnData = objJson_data.Execute()

            ' call_code 0 marks success. On any other code dsStuffing stays a new, empty DataSet.
            If objReturn_data.call_code = 0 Then
                dsStuffing = objReturn_data.GetReturnValue

            End If

            If ds_is_valid(dsStuffing) Then
                ' Only the first row is used. Spaces in the name become line breaks, so "first
                ' last" is shown on two lines.
                strFirst_signed_in_employee = dsStuffing.Tables(0).Rows(0).Item("employee_name").ToString.Replace(" ", vbCrLf)
                strSigned_in_employee_nr = dsStuffing.Tables(0).Rows(0).Item("employee_number")
                ' The machine key sent is the company id and machine id joined by "_". For
                ' example, company "10" and machine "M5" give "10_M5".
                intSF158_value = objws.fensavo_get_SF158_value(StrCompany_id, StrCompany_key, strSigned_in_employee_nr, Format(dtCurrent_shift_start_time, "yyyy-MM-dd HH:mm:ss"), StrCompany_id & "_" & strMachine_id)
            Else
                ' -1 marks that no valid sign-in data was returned, so no SF158 value was fetched.
                intSF158_value = -1
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwSF158_DoWork, message : " & ex.Message)
        End Try

        If bolbgwLogging Then
            logg("***bgwSF158_DoWork, doWork, done")
        End If
    End Sub

    Private Sub bgwSF161_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSF161.DoWork
        Dim dsDocuments As New DataSet()
        If bolbgwLogging Then
            logg("***bgwSF161_DoWork, doWork, start")
        End If
        Try
            ' Documents are fetched for the last entry of r_porder, found with UBound.
            dsDocuments = objws.fensavo_get_wo_documents_ERP(StrCompany_id, StrCompany_key, r_porder(UBound(r_porder)))
            If ds_is_valid(dsDocuments) Then
                Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
                Dim pdfPrinterSettings As New DevExpress.Pdf.PdfPrinterSettings(printerSettings)
                For Each drDocument As DataRow In dsDocuments.Tables(0).Rows
                    Try
                        ' Each document has its own Try, so one failed print is logged and the
                        ' loop goes on. Paths that do not exist are skipped without a log entry.
                        If File.Exists(drDocument("document_path")) Then
                            ' Only .doc/.docx and .pdf are printed; any other extension is
                            ' ignored.
                            Select Case Path.GetExtension(drDocument("document_path"))
                                Case ".doc", ".docx"
                                    Dim proc As New Process
                                    Dim strPrinterName As String = ""
                                    Dim i As Integer = 0
                                    Dim pkInstalled_printers As New System.Drawing.Printing.PrinterSettings
                                    ' A new PrinterSettings holds the default printer name, which
                                    ' is passed to the shell "PrintTo" verb as the target printer.
                                    strPrinterName = pkInstalled_printers.PrinterName()
                                    With proc
                                        .StartInfo.CreateNoWindow = True
                                        .StartInfo.FileName = drDocument("document_path")
                                        .StartInfo.Arguments = strPrinterName
                                        .StartInfo.WindowStyle = ProcessWindowStyle.Minimized
                                        .StartInfo.Verb = "PrintTo"
                                        ' This later assignment replaces the Minimized style set
                                        ' two lines above, so the process starts hidden.
                                        .StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                                    End With
                                    proc.Start()
                                    ' Waits at most about 20 one-second sleeps. If the process
                                    ' exits, i is set to 21 and then incremented, which ends the
                                    ' loop. After the limit the code moves on without stopping the
                                    ' process.
                                    While i < 20
                                        System.Threading.Thread.Sleep(1000)
                                        System.Windows.Forms.Application.DoEvents()
                                        If proc.HasExited Then
                                            i = 21
                                        End If
                                        i += 1
                                    End While
                                    proc.Dispose()
                                Case ".pdf"
                                    pdfPrinterSettings.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
                                    pdfPrinterSettings.PrintingDpi = 600
                                    ' The PDF viewer is a form control, so loading, printing and
                                    ' closing run on the UI thread. Invoke blocks the worker until
                                    ' that finishes, so PDFs print one at a time.
                                    Me.Invoke(New MethodInvoker(Sub()
                                                                    dxpPDF_viewer.LoadDocument(drDocument("document_path"))
                                                                    dxpPDF_viewer.Print(pdfPrinterSettings)
                                                                    dxpPDF_viewer.CloseDocument()
                                                                End Sub))
                            End Select
                        End If
                    Catch ex As Exception
                        logg("Errors occurred in bgwSF161, failed printing document " & drDocument("document_path").ToString & ", moved on to next (if any)...")
                    End Try
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwSF161_DoWork, message : " & ex.Message)
        End Try

        If bolbgwLogging Then
            logg("***bgwSF161_DoWork, doWork, done")
        End If
    End Sub

    ''' <summary>
    ''' With bolReturn_value True, returns the pallet's good quantity rounded to 2 decimals.
    ''' Otherwise it writes that value to p_today and returns 0. Example: a stored 12.3456 gives
    ''' 12.35.
    ''' </summary>
    Public Function update_SF160_qty_on_pallet_flag(strCard_no As String, Optional bolReturn_value As Boolean = False) As Double
        'Hithämtning av produktionen som utförts och som ligger på pallen
        Dim dsPallet_flag As New DataSet
        Dim dblGood_qty As Double
        Try
            ' The web service is queried only when r_cardno has an index 1. Otherwise the local
            ' dblGood_qty keeps its default of 0.
            If UBound(r_cardno) >= 1 Then
                dsPallet_flag = objws.fensavo_get_good_qty_on_pallet_flag(StrCompany_id, StrCompany_key, strCard_no)
                If ds_is_valid(dsPallet_flag) Then
                    ' A DBNull quantity counts as 0.
                    dblGood_qty = IIf(IsDBNull(dsPallet_flag.Tables(0).Rows(0).Item(0)), 0, dsPallet_flag.Tables(0).Rows(0).Item(0))
                Else
                    dblGood_qty = 0
                End If
            End If
            If bolReturn_value = False Then
                ' The rounded Double is converted to text when assigned to p_today.
                p_today.Text = Round(dblGood_qty, 2)
            End If
        Catch ex As Exception
            logg("Errors occurred in update_SF160_qty_on_pallet_flag, message : " & ex.Message)
        End Try
        If bolReturn_value Then
            Return Round(dblGood_qty, 2)
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' True only when the class-level dblGood_qty equals the rounded pallet quantity for
    ''' r_cardno(1) exactly. For example, 50 against 50 gives True, and 50 against 49.99 gives
    ''' False. Any exception, such as r_cardno being Nothing, is logged and returns False.
    ''' </summary>
    Public Function check_wo_finish_SF160() As Boolean

        Try
            If CDbl(dblGood_qty) = CDbl(update_SF160_qty_on_pallet_flag(r_cardno(1), True)) Then
                Return True

            Else
                Return False
            End If

        Catch ex As Exception
            logg("Errors occurred in check_wo_finish_SF160, message : " & ex.Message)
        End Try
        Return False
    End Function

    Private Sub bgwSF166_get_materials_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Dim orgTimeOut As Integer
        If bolbgwLogging Then
            logg("***bgwSF166_get_materials_DoWork, doWork, start")
        End If

        Try
            orgTimeOut = objws.Timeout
            ' Raises the web-service timeout to 180000 ms (3 minutes) for this material-list call
            ' only; Finally puts the earlier value back.
            objws.Timeout = 180000
            ' dsMaterials is shared with bgwSF166_get_materials_RunWorkerCompleted, which binds it
            ' to ucMaterials after this finishes.
            dsMaterials = objws.fensavo_get_SF166_material_list(StrCompany_id, StrCompany_key, strErp_connection_type, p_order_no)


        Catch ex As Exception
            logg("Errors occurred in bgwSF166_get_materials_DoWork, message : " & ex.Message)
            ' On failure, tmrSF166 is restarted on the UI thread. Disabling then enabling it
            ' starts its interval over, which schedules another attempt.
            Me.BeginInvoke(New MethodInvoker(Sub()
                                                 tmrSF166.Enabled = False
                                                 tmrSF166.Enabled = True
                                             End Sub))
        Finally
            objws.Timeout = orgTimeOut

        End Try

        If bolbgwLogging Then
            logg("***bgwSF166_get_materials_DoWork, doWork, done")
        End If

    End Sub

    Private Sub bgwSF166_get_materials_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)

        Try
            ' The header text is written only when it differs, so an unchanged label is not
            ' redrawn.
            If lblMaterial_head.Text <> tlFensavo.Tl(699) Then
                lblMaterial_head.Text = tlFensavo.Tl(699)
            End If
            ' If the fetch failed and dsMaterials has no table, this throws and is logged, and the
            ' grid setup below is skipped.
            ucMaterials.data_source = dsMaterials.Tables(0)

            ' Grid setup and the saved layout are applied after the data source is set, so they
            ' act on the new columns.
            init_ucMaterials()
            ucMaterials.restore_xml_settings(True)
        Catch ex As Exception
            logg("Errors occurred in bgwSF166_get_materials_RunWorkerCompleted, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False only when an error reaches the outer Catch. An empty path, a missing file, or
    ''' a failed PDF print still returns True after any message is shown.
    ''' </summary>
    Private Function print_single_file(strFull_Path As String) As Boolean
        Dim strFile As String = strFull_Path
        Try
            Select Case strFile
                Case ""
                    ' This document cannot be printed.
                Case Else
                    If File.Exists(strFile) Then
                        ' Compares the last four characters with ".pdf". For example, "a.pdf" has
                        ' length 5, so Mid starts at 2. The check is case-sensitive, so ".PDF"
                        ' goes to the shell-print branch.
                        If Mid(strFile, Len(strFile) - 3, 4) = ".pdf" Then
                            Try
                                Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
                                Dim cmdletPrinterSettings As New DevExpress.Pdf.PdfPrinterSettings(printerSettings)
                                cmdletPrinterSettings.PageOrientation = DevExpress.Pdf.PdfPrintPageOrientation.Auto
                                cmdletPrinterSettings.PrintingDpi = 600
                                dxpPDF_viewer.LoadDocument(strFile)
                                dxpPDF_viewer.Print(cmdletPrinterSettings)
                                dxpPDF_viewer.CloseDocument()
                            Catch ex As Exception
                                ' PDF print errors are handled here, so they show a message but do
                                ' not make the function return False.
                                MsgBox(tlFensavo.Tl(1353) & tlFensavo.Tl(1354), MsgBoxStyle.Critical, tlFensavo.Tl(1071))
                            End Try

                        Else
                            ' Run as regular file of given type
                            Dim proc As New Process 'Process som startas för att hålla koll på att dokumentet skrivs ut.
                            Dim strPrinterName As String = ""
                            Dim i As Integer = 0
                            Dim pkInstalled_printers As New System.Drawing.Printing.PrinterSettings
                            ' The default printer name is passed to the shell "PrintTo" verb.
                            strPrinterName = pkInstalled_printers.PrinterName()
                            With proc
                                .StartInfo.CreateNoWindow = True
                                .StartInfo.FileName = strFile
                                .StartInfo.Arguments = strPrinterName
                                .StartInfo.Verb = "PrintTo"
                                ' Unlike the background printing in bgwSF161_DoWork, this window
                                ' is shown normally.
                                .StartInfo.WindowStyle = ProcessWindowStyle.Normal
                            End With
                            proc.Start()
                            'Loopen nedan väntar tills processet är klart.
                            While i < 20
                                ' This runs on the UI thread. DoEvents keeps the form handling
                                ' messages during the wait of up to 20 seconds.
                                System.Threading.Thread.Sleep(1000)
                                System.Windows.Forms.Application.DoEvents()
                                If proc.HasExited Then
                                    i = 21
                                End If
                                i += 1
                            End While
                            proc.Dispose()


                        End If


                    Else
                        MsgBox(tlFensavo.Tl(1237) & "! " & strFile, MsgBoxStyle.Exclamation, tlFensavo.Tl(873))

                    End If
            End Select

            Return True
        Catch ex As Exception
            logg("Error print_single_file, " & ex.Message)
            MsgBox(tlFensavo.Tl(1353) & tlFensavo.Tl(1354), MsgBoxStyle.Critical, tlFensavo.Tl(1071))
            Return False
        End Try

    End Function


    Private Sub chkbtnStat_stop_reason_pareto_CheckedChanged(sender As Object, e As EventArgs) Handles chkbtnStat_stop_reason_pareto.CheckedChanged
        ' The shared flag follows the button state. Color.Empty returns the button to its default
        ' look when unchecked.
        bolStat_stop_reason_pareto = chkbtnStat_stop_reason_pareto.Checked

        If chkbtnStat_stop_reason_pareto.Checked Then
            chkbtnStat_stop_reason_pareto.Appearance.BackColor = Color.Green
            chkbtnStat_stop_reason_pareto.Appearance.BackColor2 = Color.DarkGreen
        Else
            chkbtnStat_stop_reason_pareto.Appearance.BackColor = Color.Empty
            chkbtnStat_stop_reason_pareto.Appearance.BackColor2 = Color.Empty

        End If

    End Sub

    Private Sub other_menu_SF17_Click(sender As Object, e As EventArgs) Handles other_menu_SF17.Click

        Try
            ' Any exception here is ignored without logging; show_SF17_form logs its own errors.
            show_SF17_form()

        Catch ex As Exception

        End Try


    End Sub
    Public Sub show_SF17_form()
        Try
            'SF17 - Visa EB rapportering
            If Not IsNothing(r_cardno) Then

                ' Index 1 of r_cardno is handed to the scrap-report dialog through
                ' strSF17_card_no.
                strSF17_card_no = r_cardno(1)
                ' Opens the project's default instance of the dialog, which keeps its state
                ' between openings.
                My.Forms.frmSuggestedScrap_SF17.ShowDialog()
                If bolAbort_scrap_report Then 'Om rapporteringen avbryts, aktivera knapp igen
                    stop_torder.Enabled = True
                    bolAbort_scrap_report = False
                End If
            Else
                MsgBox("Ingen order körs, EB rapportering kan ej visas.", MsgBoxStyle.Exclamation, StrApp)
            End If
        Catch ex As Exception
            logg("Errors occurred in show_SF17_form, message : " & ex.Message)
        End Try

    End Sub
    Private Sub other_menu_SF176_exceptions_calendar_Click(sender As Object, e As EventArgs) Handles other_menu_SF176_exceptions_calendar.Click
        ' A new calendar-exceptions dialog is created each time, shown modally with no owner, and
        ' disposed in Finally.
        Dim frm As New frmSF176_calendar_exceptions
        Try
            frm.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in other_menu_SF176_exceptions_calendar_Click, message : " & ex.Message)
        Finally
            frm.Dispose()
        End Try
    End Sub
End Class
