' Shows a grid of printed pallet flags for one machine, or for all machines, and lets the operator
' queue them again, reprint them on a chosen printer, cancel their ERP reporting or print copies
' through the sf367 call. load_pallet_flag_history is the shared refresh path. Each action handler
' calls it with 0 so the current day window is kept, while the form load and the 30 and 365
' buttons pass an explicit window. bolSF90_active switches both the data source (JSON call or
' objws web service) and the print path, which then goes to perform_sf90_re_print. Every action
' works on the rows currently selected in ucPrinting_history. The constructor receives the machine
' id, and its sf367 flag decides the bottom button layout.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmPallet_flag_history
    Public strIP_fensavo_collector As String
    Public objTranslation As Translate
    Private objTranslate_table As Translate_Tables = New Translate_Tables
    ''' <summary>
    ''' Grid control built once per form and placed inside gpbGrid at load; its selected DataRows
    ''' drive every button handler.
    ''' </summary>
    Private ucPrinting_history As ucOverviewTable = New ucOverviewTable(0, "eTouch_pallet_flag_history")
    ''' <summary>
    ''' Remembers the day window so that a refresh called with 0 keeps it, for example 30 after the
    ''' 30-day button. It starts at 10.
    ''' </summary>
    Private iLast_number_of_days As Integer = 10
    Private strMachine As String = ""
    ''' <summary>
    ''' When True, the history request sends an empty machine id instead of strMachine; the button
    ''' handler toggles it.
    ''' </summary>
    Private bolShow_all As Boolean = False
    ''' <summary>
    ''' Switches both where the history is loaded from and how the print buttons print.
    ''' </summary>
    Private bolSF90_active As Boolean = False
    Private strPallet_flag_history_printer As String = ""
    Public Property sf308_active As Boolean
    ''' <summary>
    ''' If this is empty when an SF90 reprint starts, it is filled from frmetouch. The
    ''' alternative-printer button overwrites it and nothing clears it, so later SF90 reprints on
    ''' this form keep using the last chosen printer.
    ''' </summary>
    Public Property strSF90_reprint_printer As String
    Public Property sf367_active As Boolean

    Public Property pallet_flag_printer() As String
        Get
            Return strPallet_flag_history_printer
        End Get
        Set(ByVal value As String)
            strPallet_flag_history_printer = value
        End Set
    End Property

    Public Property machine() As String
        Get
            Return strMachine
        End Get
        Set(ByVal value As String)
            strMachine = value
        End Set
    End Property
    Public Property SF90_active() As Boolean
        Get
            Return bolSF90_active
        End Get
        Set(ByVal value As Boolean)
            bolSF90_active = value
        End Set
    End Property
    ''' <summary>
    ''' The sf367 flag must be stored before setup_buttons runs, because setup_buttons reads
    ''' Me.sf367_active to decide whether columns 13 and 14 collapse.
    ''' </summary>
    Public Sub New(strMachine_id As String, Optional bolSf367_active As Boolean = False)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        strMachine = strMachine_id
        Me.sf367_active = bolSf367_active

        If sf367_active = True Then
            ' 12.5 is 100/8, which leaves part of the width for the extra sf367 button column kept
            ' at its designer size.
            setup_buttons(12.5)
        Else
            ' 14.285714285714286 is 100/7, so the seven even-numbered button columns fill the
            ' whole width once columns 13 and 14 are set to zero.
            setup_buttons(14.285714285714286)
        End If
    End Sub

    Private Sub setup_buttons(ByVal dblPercentage_size As Double)
        ' Only the even-numbered columns hold buttons to be sized; the odd columns keep their
        ' designer widths. The empty Catch leaves the designer layout in place if a column index
        ' does not exist.
        Try
            tlpBottom.ColumnStyles.Item(0).SizeType = SizeType.Percent
            tlpBottom.ColumnStyles.Item(0).Width = dblPercentage_size

            tlpBottom.ColumnStyles.Item(2).SizeType = SizeType.Percent
            tlpBottom.ColumnStyles.Item(2).Width = dblPercentage_size

            tlpBottom.ColumnStyles.Item(4).SizeType = SizeType.Percent
            tlpBottom.ColumnStyles.Item(4).Width = dblPercentage_size

            tlpBottom.ColumnStyles.Item(6).SizeType = SizeType.Percent
            tlpBottom.ColumnStyles.Item(6).Width = dblPercentage_size

            tlpBottom.ColumnStyles.Item(8).SizeType = SizeType.Percent
            tlpBottom.ColumnStyles.Item(8).Width = dblPercentage_size

            tlpBottom.ColumnStyles.Item(10).SizeType = SizeType.Percent
            tlpBottom.ColumnStyles.Item(10).Width = dblPercentage_size

            tlpBottom.ColumnStyles.Item(12).SizeType = SizeType.Percent
            tlpBottom.ColumnStyles.Item(12).Width = dblPercentage_size

            ' Without sf367, the two trailing columns get 0% so the sf367 button takes no space.
            If Me.sf367_active = False Then
                tlpBottom.ColumnStyles.Item(13).SizeType = SizeType.Percent
                tlpBottom.ColumnStyles.Item(13).Width = 0

                tlpBottom.ColumnStyles.Item(14).SizeType = SizeType.Percent
                tlpBottom.ColumnStyles.Item(14).Width = 0
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_print.Click
        ' Rows are read before the Try, so the count used for the messages is fixed for the whole
        ' click.
        Dim all_rows = ucPrinting_history.get_selected_rows
        Dim print_return As String = "", print_ok As Boolean = True

        Try
            If bolSF90_active = True Then
                ' Exit Sub leaves before the refresh at the end of this handler, so after an SF90
                ' reprint the grid is not reloaded.
                Call perform_sf90_re_print()
                Exit Sub
            End If

            ' With one selected row, each result is shown at once. With several rows, failures
            ' only clear print_ok and one summary appears after the loop. For example, three rows
            ' with one failure give a single 5113 message.
            For Each objRow As DataRow In all_rows
                If Not IsNothing(objRow) Then
                    ' Queues the print again by setting its status back to "New"; an empty
                    ' alternative_printer keeps the original printer.
                    Dim objSend = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_print_job_status)
                    objSend.AddValue("print_text", objRow("print_text").ToString)
                    objSend.AddValue("date", objRow("date").ToString)
                    objSend.AddValue("print_status", "New")
                    objSend.AddValue("alternative_printer", "")
                    objSend.AddValue("record_no", objRow("record_no").ToString)
                    Dim objReturn = objSend.Execute

                    ' A non-zero call_code is logged, but its message is still used as the result.
                    ' Any text other than "OK" in any letter case counts as a failure.
                    If objReturn.call_code = 0 Then
                        print_return = objReturn.call_message
                    Else
                        logg("frmPallet_flag_history - btnPrint_Click, update_print_job_status, stop_time call_code: " & objReturn.call_code & ", call_message: " & objReturn.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        print_return = objReturn.call_message
                    End If

                    If UCase(print_return) <> "OK" Then
                        If all_rows.Count = 1 Then
                            show_three_second_message(tlFensavo.Tl(3762), Me, Nothing, 3)
                        Else
                            print_ok = False
                        End If
                    Else
                        If all_rows.Count = 1 Then
                            show_three_second_message(tlFensavo.Tl(1829), Me, Nothing, 2)
                        End If
                    End If
                Else
                    ' A Nothing entry in the selection is reported per row and does not change
                    ' print_ok.
                    show_three_second_message(tlFensavo.Tl(4716), Me, Nothing, 3)
                End If
            Next

            If print_ok = False Then
                show_three_second_message(tlFensavo.Tl(5113), Me, New Point(300, 400), 3)
            ElseIf all_rows.Count <> 1 Then
                show_three_second_message(tlFensavo.Tl(1829), Me, Nothing, 2)
            End If
        Catch ex As Exception
            logg("Error btnPrint_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Reloads with 0 so the current day window and the show-all state are kept.
        Call load_pallet_flag_history(0)
    End Sub

    Private Sub frmPallet_flag_history_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The cancel button stays visible only when StrCompany_id is "5087" or sf308_active is
            ' set. Setting the property before Show is needed for it to count here.
            If Not (StrCompany_id = "5087" Or Me.sf308_active = True) Then
                btnCancel_pallet_flag.Visible = False
                btnCancel_pallet_flag.Enabled = True
            End If

            ucPrinting_history.Location = New Point(0, 0)
            ucPrinting_history.Padding = New Padding(5)
            ucPrinting_history.Dock = DockStyle.Fill
            ' Reparenting into gpbGrid together with DockStyle.Fill makes the grid follow the
            ' group box size; the explicit Size only matters until the first layout.
            ucPrinting_history.Parent = gpbGrid
            ucPrinting_history.Size = ucPrinting_history.Parent.Size

            picPallet_flag_history.BringToFront()
            tabPallet_flag_history.SendToBack()

            ' The first load uses 10 days, which also sets iLast_number_of_days to 10.
            Call load_pallet_flag_history(10)

            ' Captions are set after the data load, so they are still applied if the load logs an
            ' error, because the load catches its own exceptions.
            Me.Text = tlFensavo.Tl(1349)
            btnPallet_flag_print.Text = tlFensavo.Tl(426)
            btnPallet_flag_history_cancel.Text = tlFensavo.Tl(484)
            btnrPallet_flag_reprint_30.Text = "30 " & tlFensavo.Tl(632)
            btnrPallet_flag_reprint_365.Text = "365 " & tlFensavo.Tl(632)
            btnCancel_pallet_flag.Text = tlFensavo.Tl(6153)
            btnShow_all_own.Text = tlFensavo.Tl(414)
            btnAlternative_printer.Text = tlFensavo.Tl(6154)
            btnSF367.Text = tlFensavo.Tl(6887)
        Catch ex As Exception
            logg("Errors occurred in frmPallet_flag_history, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub load_pallet_flag_history(inumber_of_days As Integer)
        Dim ds_pallet_flag_history As DataSet
        Dim strSavedFindText As String = ""

        Try
            ' The grid's search text is saved before reloading so that it can be applied again to
            ' the new data. The empty Catch covers a grid view that is not ready yet.
            strSavedFindText = ucPrinting_history.gvGrid_view.FindFilterText
        Catch ex As Exception

        End Try

        Try
            ' A non-zero argument becomes the new remembered window, and 0 reuses it. For example,
            ' after the 365 button, a later cancel reloads 365 days. The IIf falls back to 10 only
            ' if the stored value is 0.
            If inumber_of_days <> 0 Then
                iLast_number_of_days = inumber_of_days
            Else
                inumber_of_days = IIf(iLast_number_of_days = 0, 10, iLast_number_of_days)
            End If

            objTranslate_table.load_translation()
            ' objTranslation is a public field set by the caller; when it is not set, the header
            ' uses a fixed text built from the same day count.
            If Not IsNothing(objTranslation) Then
                Me.lblPallet_flag_history_head.Text = objTranslation.Tl(612) & " " & LCase(objTranslation.Tl(22)) & " " & inumber_of_days.ToString & " " & objTranslation.Tl(1522)
            Else
                Me.lblPallet_flag_history_head.Text = "Historik senaste " & inumber_of_days.ToString & " dagarna"
            End If

            ' With a proxy, objws is replaced before the SF90 branch uses it.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            If Not bolSF90_active Then
                Dim objSend = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_pallet_flag_history)
                objSend.AddValue("machine_id", IIf(bolShow_all, "", strMachine))
                objSend.AddValue("number_of_days", inumber_of_days)

                Dim objReturn = objSend.Execute
                ' A failed JSON call leaves the dataset Nothing, so the block below is skipped and
                ' the grid keeps its previous rows.
                If objReturn.call_code = 0 Then
                    ds_pallet_flag_history = objReturn.GetReturnValue
                End If
            Else
                ' The SF90 service gets both the show-all flag and a machine id, which is empty
                ' when show-all is on.
                ds_pallet_flag_history = objws.fensavo_get_sf90_pallet_flag_history_16_1_116(StrCompany_id, StrCompany_key, inumber_of_days, bolShow_all, IIf(bolShow_all, "", strMachine))
            End If

            If Not ds_pallet_flag_history Is Nothing Then
                ' Only the first table of the returned DataSet is shown.
                ucPrinting_history.data_source = ds_pallet_flag_history.Tables(0)
                ucPrinting_history.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                ucPrinting_history.translate()
                ucPrinting_history.function_name = "etPallet_flag_history"
                ucPrinting_history.forced_admin_rights = True
                ucPrinting_history.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\etPallet_flag_history_default.xml"
                ucPrinting_history.functionspecific_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\etPallet_flag_history_" & strMachine_id & ".xml"
                ' Saved layout is restored after data_source is assigned, from a general default
                ' file and a file specific to the machine. forced_admin_rights is set before the
                ' restore.
                ucPrinting_history.restore_xml_settings(True)

                ' Focused and selected rows are both painted green, so rows marked through eTouch
                ' multiselect and rows selected in the grid look the same.
                ucPrinting_history.gvGrid_view.Appearance.FocusedRow.BackColor = Color.Green
                ucPrinting_history.select_multiple_rows(True)
                ucPrinting_history.eTouch_multiselect = True
                ucPrinting_history.marked_row_color = Color.Green
                ucPrinting_history.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = True
                ucPrinting_history.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = True
                ucPrinting_history.gvGrid_view.Appearance.FocusedRow.BackColor = Color.Green
                ucPrinting_history.gvGrid_view.Appearance.SelectedRow.BackColor = Color.Green
                ucPrinting_history.gvGrid_view.Appearance.SelectedRow.Options.UseBackColor = True

                ' Only StrCompany_id "1001" gets checkbox row selection with the row indicator
                ' hidden.
                If StrCompany_id = "1001" Then
                    ucPrinting_history.gvGrid_view.OptionsSelection.MultiSelect = True
                    ucPrinting_history.gvGrid_view.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                    ucPrinting_history.gvGrid_view.OptionsView.ShowIndicator = False
                End If

                ucPrinting_history.Visible = True

                ' With no search saved and the find panel hidden, any leftover find filter is
                ' cleared by applying an empty string.
                If Not ucPrinting_history.gvGrid_view.IsFindPanelVisible AndAlso String.IsNullOrEmpty(strSavedFindText) Then
                    strSavedFindText = ""
                    ucPrinting_history.gvGrid_view.ApplyFindFilter(strSavedFindText)
                End If

                ' A saved search is applied again, and the panel is opened so the operator can see
                ' why rows are filtered.
                If Not String.IsNullOrEmpty(strSavedFindText) Then
                    ucPrinting_history.gvGrid_view.ApplyFindFilter(strSavedFindText)
                    ucPrinting_history.gvGrid_view.ShowFindPanel()
                End If
            End If
        Catch ex As Exception
            logg("Error load_pallet_flag_history(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnPallet_flag_history_cancel_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_history_cancel.Click
        Me.Close()
    End Sub

    Private Sub btnrPallet_flag_reprint_30_Click(sender As Object, e As EventArgs) Handles btnrPallet_flag_reprint_30.Click
        Try
            Call load_pallet_flag_history(30)
        Catch ex As Exception
            logg("Errors occurred in btnrPallet_flag_reprint_30_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnrPallet_flag_reprint_365_Click(sender As Object, e As EventArgs) Handles btnrPallet_flag_reprint_365.Click
        Try
            Call load_pallet_flag_history(365)
        Catch ex As Exception
            logg("Errors occurred in btnrPallet_flag_reprint_365_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_pallet_flag_Click(sender As Object, e As EventArgs) Handles btnCancel_pallet_flag.Click
        ' Uses the grid view's selected row handles directly, not get_selected_rows, and reads
        ' record_no through GetRow.
        Dim rows_to_Cancel() As Integer = ucPrinting_history.gvGrid_view.GetSelectedRows
        Dim cancel_result, cancel_message As String
        cancel_result = "OK"
        cancel_message = ""

        Try
            ' An empty selection shows a message and exits. The Finally block still reloads the
            ' grid.
            If IsNothing(rows_to_Cancel) Or rows_to_Cancel.Length = 0 Then
                show_three_second_message(tlFensavo.Tl(4716), Me, Nothing, 3)
                Exit Sub
            End If

            For Each current_row As Integer In rows_to_Cancel
                ' The message after the loop reports the last row that failed, if any. cancel_message
                ' holds the record_no of the last row that failed.
                Dim row_result As String = objws.fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0(StrCompany_id, StrCompany_key, ucPrinting_history.gvGrid_view.GetRow(current_row).Item("record_no"))
                If row_result <> "OK" Then
                    cancel_result = row_result
                    cancel_message = ucPrinting_history.gvGrid_view.GetRow(current_row).Item("record_no").ToString
                End If
            Next

            If UCase(cancel_result) <> "OK" Then
                ' A numeric result is treated as a translation id. Its "[X] " marker becomes a
                ' line break, and the record_no of the last failed row is added after the 6229
                ' label.
                If IsNumeric(cancel_result) Then
                    MsgBox(tlFensavo.Tl(cancel_result).Replace("[X] ", vbCrLf) & vbCrLf & tlFensavo.Tl(6229) & " : " & cancel_message, MsgBoxStyle.Exclamation)
                Else
                    MsgBox(tlFensavo.Tl(4719), MsgBoxStyle.Exclamation)
                End If
            Else
                show_three_second_message(tlFensavo.Tl(6225), Me, Nothing, 3)
            End If
        Catch ex As Exception
            logg("Errors occurred in btnCancel_pallet_flag, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            show_three_second_message(tlFensavo.Tl(2224), Me, Nothing, 3)
        Finally
            ' Runs on every path, including the early exit for an empty selection and after an
            ' exception.
            Call load_pallet_flag_history(0)
        End Try
    End Sub

    Private Sub btnShow_all_own_Click(sender As Object, e As EventArgs) Handles btnShow_all_own.Click
        Try
            ' Flips the flag. The button text then names the other choice (1323 or 414), and the
            ' reload keeps the current day window.
            bolShow_all = IIf(bolShow_all, False, True)
            btnShow_all_own.Text = IIf(bolShow_all, tlFensavo.Tl(1323), tlFensavo.Tl(414))
            Call load_pallet_flag_history(0)
        Catch ex As Exception
            logg("Errors occurred in btnShow_all_own_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub perform_sf90_re_print()

        Dim print_failure As Boolean = False
        Dim sf90_format_was_up As Boolean = False
        Dim sf90_format_was_blasting As Boolean = False
        Dim bolRetVal As Boolean = False
        Dim iWait_time As Integer = 5

        Try
            ' The wait between rows comes from the SF90 multitable setting. If it cannot be read
            ' or converted, the default of 5 seconds stays.
            iWait_time = CInt(get_multitable_value("SF90", "SF90_wait_time"))
        Catch ex As Exception

        End Try

        Try
            Dim all_selected_rows As ArrayList = ucPrinting_history.get_selected_rows()

            ' An empty or Nothing selection shows message 2570 and exits before the summary
            ' message at the end.
            If Not IsNothing(all_selected_rows) AndAlso all_selected_rows.Count > 0 Then

                If strSF90_reprint_printer = "" Then
                    strSF90_reprint_printer = frmetouch.get_pallet_flag_printer
                End If
                For Each sMarkedRow As DataRow In all_selected_rows
                    ' Together with the If below, this gives UP as (up, not blasting), BLASTING as
                    ' (blasting, not up), and any other type as neither. A file is requested for
                    ' every row.
                    If sMarkedRow("pallet_flag_type") = "UP" Then
                        sf90_format_was_up = True
                        sf90_format_was_blasting = False
                    Else
                        sf90_format_was_up = False
                    End If

                    If sMarkedRow("pallet_flag_type") = "BLASTING" Then
                        sf90_format_was_up = False
                        sf90_format_was_blasting = True
                    Else
                        sf90_format_was_blasting = False
                    End If
                    ' Only the record_no is sent; the service builds the pallet flag file for the
                    ' chosen printer in the format given by the two flags.
                    bolRetVal = objws.create_SF90_pallet_flag_file_16_1_116(StrCompany_id, StrCompany_key, sMarkedRow("record_no"), strSF90_reprint_printer, sf90_format_was_blasting, sf90_format_was_up)
                    logg("frmPallet_flag_history : Re-print of palletflag returned [" & bolRetVal.ToString & "], requesting re-print of palletflag on printer [" & strSF90_reprint_printer & "] for the following row : ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' The log line above ends with "following row :" and export_row writes that
                    ' row's data after it.
                    export_row(sMarkedRow, True)
                    ' One failed row marks the whole run as failed, but the loop still tries the
                    ' remaining rows.
                    If bolRetVal = False Then
                        If print_failure = False Then
                            print_failure = True
                        End If
                    End If
                    ' Sleeps on the click's thread after each row, including the last one, so the
                    ' form does not respond meanwhile. For example, four rows with the default 5
                    ' seconds take about 20 seconds.
                    Threading.Thread.Sleep(iWait_time * 1000)
                Next
            Else
                show_three_second_message(tlFensavo.Tl(2570), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If

        Catch ex As Exception
            ' An exception stops the rows not yet processed and reports the run as failed.
            print_failure = True
            logg("Errors occurred in poerform_SF90_re_print, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        If print_failure = True Then
            show_three_second_message(tlFensavo.Tl(5320), Me.ParentForm, Nothing, 3)
        Else
            show_three_second_message(tlFensavo.Tl(5321), Me.ParentForm, Nothing, 3)
        End If
    End Sub

    Private Sub btnAlternative_printer_Click(sender As Object, e As EventArgs) Handles btnAlternative_printer.Click
        Dim all_rows = ucPrinting_history.get_selected_rows
        Dim print_ok As Boolean = True
        Dim choosen_printer As String = ""
        Dim restoreDisplayField As New ArrayList
        Dim restoreDisplayText As New ArrayList
        Dim original_ds As New DataSet
        Dim all_settings As New ArrayList

        Try
            Dim frmKeyboard As frmKeyboard = New frmKeyboard

            ' The printer grid returns the printer_name column and shows printer_description to
            ' the operator.
            restoreDisplayField.Add("printer_name")
            restoreDisplayText.Add("printer_description")

            original_ds = objws.fensavo_get_printer(StrCompany_id, StrCompany_key)
            frmKeyboard.show_input_form(choosen_printer, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(6138), tlFensavo.Tl(6138), 0, 0, original_ds, "", restoreDisplayField, restoreDisplayText, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

            ' A blank or cancelled choice ends the click without printing and without a reload.
            If Trim(choosen_printer) = "" Then
                Exit Sub
            Else
                ' In SF90 mode, the chosen printer is stored in strSF90_reprint_printer, which
                ' perform_sf90_re_print then uses. The early exit skips the reload.
                If bolSF90_active = True Then
                    strSF90_reprint_printer = choosen_printer
                    Call perform_sf90_re_print()
                    Exit Sub
                End If
            End If

            ' Reads the selection again only to check that it is not empty. The loop below still
            ' goes over all_rows, which was read at the start.
            all_settings = ucPrinting_history.get_selected_rows()
            If Not IsNothing(all_settings) AndAlso all_settings.Count > 0 Then
                For Each objRow As DataRow In all_rows
                    If Not IsNothing(objRow) Then
                        ' Angle brackets in print_text are sent as square brackets. The job is set
                        ' back to "New" with the chosen printer as the alternative printer, and
                        ' the result is checked in any letter case against "OK".
                        If UCase(objws.fensavo_set_print_job_status_21_13_0(StrCompany_id, StrCompany_key, objRow("print_text").ToString.Replace("<", "[").Replace(">", "]"), objRow("date").ToString, "New", choosen_printer, objRow("record_no"))) <> "OK" Then
                            If all_rows.Count = 1 Then
                                show_three_second_message(tlFensavo.Tl(3762), Me, Nothing, 3)
                            Else
                                print_ok = False
                            End If
                        Else
                            If all_rows.Count = 1 Then
                                show_three_second_message(tlFensavo.Tl(1829), Me, Nothing, 2)
                            End If
                        End If
                    Else
                        show_three_second_message(tlFensavo.Tl(4716), Me, Nothing, 3)
                    End If
                Next
            Else
                ' No selection shows message 2882 and exits, skipping the reload at the end.
                show_three_second_message(tlFensavo.Tl(2882), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If

            ' Uses the same single-row versus summary message rules as btnPrint_Click.
            If print_ok = False Then
                show_three_second_message(tlFensavo.Tl(5113), Me, New Point(300, 400), 3)
            ElseIf all_rows.Count <> 1 Then
                show_three_second_message(tlFensavo.Tl(1829), Me, Nothing, 2)
            End If
        Catch ex As Exception
            logg("Error btnPrint_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Call load_pallet_flag_history(0)
    End Sub

    Private Sub btnSF367_Click(sender As Object, e As EventArgs) Handles btnSF367.Click
        Dim all_rows = ucPrinting_history.get_selected_rows
        Dim iSF367_OK As Integer = 0
        ' Held as text so that an empty value can be handed to the keyboard form when the
        ' suggestion call fails.
        Dim iNumber_of_copies As String
        Dim iFrmKeyboard As New frmKeyboard

        Try
            ' Without a selection, the click ends here; the summary at the end is not reached.
            If IsNothing(all_rows) OrElse all_rows.Count = 0 Then
                show_three_second_message(tlFensavo.Tl(4716), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If
            If Not IsNothing(all_rows) Then
                Dim objSend = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf367)
                ' Only the first selected row is used to ask for a suggested quantity, and that
                ' number is offered as the default for every row.
                objSend.AddValue("record_no", all_rows(0).Item("record_no").ToString)
                objSend.AddValue("feature", "get_suggested_qty")
                If StrCompany_id = "1001" Then
                    ' The debug flag is added only for StrCompany_id "1001".
                    objSend.AddValue("debug", "True")
                End If
                Dim objReturn = objSend.Execute
                If objReturn.call_code = 0 Then
                    Dim sfds As New DataSet
                    sfds = objReturn.GetReturnValue
                    If ds_is_valid(sfds) Then
                        ' The suggestion is the first cell of the first table. An invalid dataset
                        ' gives 1, and a failed call (below) leaves the input empty.
                        iNumber_of_copies = get_safe_integer(sfds.Tables(0).Rows(0).Item(0))
                    Else
                        iNumber_of_copies = 1
                    End If
                Else
                    iNumber_of_copies = ""
                End If
            End If

            ' The operator can change the suggested number. The result must be numeric, otherwise
            ' the click stops with message 1456.
            iFrmKeyboard.show_input_form(iNumber_of_copies, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(1351), tlFensavo.Tl(1351), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            If Not IsNumeric(iNumber_of_copies) Then
                show_three_second_message(tlFensavo.Tl(1456), Me.ParentForm, Nothing, 3)
                Exit Sub
            End If

            ' Each selected row is printed with the same number of copies on pallet_flag_printer;
            ' iSF367_OK counts successes.
            For Each objRow As DataRow In all_rows
                If Not IsNothing(objRow) Then
                    Dim objSend2 = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf367)
                    objSend2.AddValue("record_no", objRow("record_no").ToString)
                    objSend2.AddValue("copies", CInt(iNumber_of_copies))
                    objSend2.AddValue("printer", Me.pallet_flag_printer)
                    objSend2.AddValue("feature", "print_label")

                    Dim objReturn2 = objSend2.Execute
                    If objReturn2.call_code = 0 Then
                        iSF367_OK += 1
                    Else
                        logg("frmPallet_flag_history - btnSF367_Click, SF367: " & objReturn2.call_code & ", call_message: " & objReturn2.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Dim error_text As String = objReturn2.call_message
                        ' A non-zero call_message_translation is shown as translated text;
                        ' otherwise the raw call_message is shown.
                        error_text = IIf(objReturn2.call_message_translation <> 0, tlFensavo.Tl(objReturn2.call_message_translation), objReturn2.call_message)
                        show_three_second_message(error_text, Me.ParentForm, Nothing, 3)
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in btnSF367_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Success is reported only when every row succeeded. Otherwise 6892 shows the counts; for
        ' example, two of three rows give [X]=2 and [Y]=3. An exception in the loop also ends up
        ' here with the partial count.
        If iSF367_OK <> all_rows.Count Then
            show_three_second_message(tlFensavo.Tl(6892).Replace("[X]", iSF367_OK.ToString).Replace("[Y]", all_rows.Count.ToString), Me.ParentForm, Nothing, 6)
        Else
            show_three_second_message(tlFensavo.Tl(5438), Me.ParentForm, Nothing, 3)
        End If
    End Sub
End Class
