' Handles several touch-screen operator actions and the form's periodic background jobs. Most
' actions work on the running order chosen by selected_running, which indexes the shared r_*
' arrays. Pallet flag printing asks a print dialogue for a document and copy count, then calls the
' web service once per copy. Card totals and software updates each split their work the same way:
' the service or data call runs in a BackgroundWorker's DoWork, and the screen changes happen in
' RunWorkerCompleted on the UI thread. The software update check sets bolOk_to_update_software,
' and the completed handler reads it. Timers start the log-cleanup and SF88 workers, and the
' stop-reason helpers fill the *_group arrays from the gen_stop_* arrays.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Security.Permissions
Imports DevExpress.Spreadsheet
Imports MQTTnet.Client
Imports DevExpress.XtraGrid.Columns
Imports System.IO
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc
Imports DevExpress.XtraPrinting

Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraLayout
Imports DevExpress.Data
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Native
Imports OpcLabs.EasyOpc.ItemBrowser

Imports System.Net.Http
Imports System.IO.Ports
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraRichEdit.API.Native

Imports Newtonsoft.Json.Linq
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports DevExpress.XtraBars

Imports DevExpress.Internal
Imports dratenex.fensavo_exception
Imports DevExpress.Office.Utils
Imports System.Web.Script.Serialization
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc.DataAccess.BatchRead
Imports DevExpress.XtraRichEdit.Layout

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "user_function"
    ''' <summary>
    ''' Sends one save-pallet-flag request for each copy and stops after the first reply that is not
    ''' OK. For example, a copy count of "3" runs the loop three times. If the first call fails, the
    ''' message reports 3 copies, iNo_of_copies is set to 0, and the decrement makes it -1, so the
    ''' loop ends.
    ''' </summary>
    Private Sub tsbtnSF121_Click(sender As Object, e As EventArgs) Handles tsbtnSF121.Click
        Dim printer_setup(2) As String
        Dim strFile As String
        Dim strCustom_values As String
        Dim strCard_no As String
        Dim iNo_of_copies As Integer
        Try
            ' With no card array there is no loaded order to print for, so the operator is warned
            ' before any dialogue opens.
            If IsNothing(r_cardno) Then
                MsgBox(tlFensavo.Tl(2724) + ".", MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                Exit Sub
            End If
            Dim frm As New frmPrint_dialogue
            ' IIf evaluates both arguments, so the array element is read either way. An empty
            ' entry becomes an empty card number.
            strCard_no = IIf(Not IsNothing(r_cardno(selected_running)), r_cardno(selected_running), "")
            frm.default_printer_name = strPallet_flag_printer
            frm.file_list = get_document_ds()
            ' show_form returns the chosen file at index 0 and the copy count at index 2. A
            ' Nothing result or an empty file name means the operator cancelled.
            printer_setup = frm.show_form
            If IsNothing(printer_setup) Then Exit Sub
            If printer_setup(0) <> "" Then
                strFile = printer_setup(0)
                ' The string element is converted to Integer implicitly. A non-numeric value
                ' throws, and the outer handler logs it without printing anything.
                iNo_of_copies = printer_setup(2)
            Else
                Exit Sub
            End If
            While iNo_of_copies > 0
                ' Builds a semicolon-separated request in a fixed order: keyword, machine, card,
                ' file, three zero fields, pallet flag, order, part, description, company, the
                ' batch counter over the pallet flag between asterisks, and the responsible
                ' person. For example, batch 4 with pallet flag 2 gives "*4/2*".
                strCustom_values = "PRINT_PALLET_FLAG;" + strMachine_id + ";" + strCard_no + ";" + strFile + ";" + CStr(0) +
                    ";" + CStr(0) + ";" + CStr(0) + ";" +
                    intPallet_flag.ToString +
                       ";" + r_porder(selected_running) + ";" + r_part_no(selected_running) + ";" + r_part_description(selected_running) + ";" + StrCompany_id +
                       ";*" + intBatch_counter.ToString + "/" + intPallet_flag.ToString + "*;" + strPallet_flag_good_machine_resp + ";"
                ' For PYRAMID the whole string is replaced by a different layout: the printer, the
                ' copy count from the text box ("1" when blank), the pallet flag and the
                ' responsible text. The chosen file is not part of this layout.
                If strErp_system_used = "PYRAMID" Then
                    strCustom_values = "PALLET_FLAG_PYRAMID;" + strMachine_id + ";" + strPallet_flag_printer + ";" &
                        IIf(Trim(txtNoOfCopies.Text) = "", "1", Trim(txtNoOfCopies.Text)) & ";" &
                        intPallet_flag.ToString & ";" & txtPallet_flag_good_machine_responsible.Text
                End If
                ' The reply is upper-cased before the comparison, so "ok" and "Ok" also count as
                ' success.
                If UCase(objws.fensavo_save_pallet_flag_16_1_87(StrCompany_id, StrCompany_key,
                        strCustom_values,
                        Now, r_porder(selected_running),
                            strCard_no, 0, dtSF140_dates, strErp_system_used, strMachine_id, strLast_op_selected,
                                strPallet_flag_good_machine_resp, r_part_no(selected_running), "", "", "")) <> "OK" Then
                    MsgBox(tlFensavo.Tl(2725) + " " + CStr(iNo_of_copies) + " " + tlFensavo.Tl(2726), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
                    ' Setting the count to zero, followed by the decrement below, makes the count
                    ' negative and ends the loop.
                    iNo_of_copies = 0
                End If
                iNo_of_copies -= 1
            End While

        Catch ex As Exception
            logg("Errors occurred in tsbtnSF121_click, message : " + ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Prepares a scrap report for the current card. It clears the employee, resolves the card,
    ''' marks the entry as coming from this button and switches to the scrap tab.
    ''' </summary>
    Private Sub tsbtnSF123_Click(sender As Object, e As EventArgs) Handles tsbtnSF123.Click
        Try
            StrEmployee = ""
            strSF123_card = ""
            ' This inner Try covers the case where r_cardno is Nothing or the index is out of
            ' range. Because IIf reads the array even when a last card is selected, the error is
            ' swallowed and the card stays empty.
            Try
                ' The running order's card is taken only when no last card is selected; otherwise
                ' this value stays empty.
                strSF123_card = IIf(strLast_card_no_selected = "", r_cardno(selected_running), "")
            Catch ex As Exception

            End Try

            ' The handler continues if either a running-order card or a last selected card exists.
            If strSF123_card = "" AndAlso strLast_card_no_selected = "" Then
                MsgBox(tlFensavo.Tl(2773), MsgBoxStyle.Information, "Fensavo - eTouch")
                Exit Sub
            End If
            lblScrap_qty.Text = tlFensavo.Tl(2774)
            ' This flag tells the scrap tab that the entry was started by this button.
            bolSF123_scrap_selected = True
            scrap_qty.Text = ""
            back_to_main_tab.Enabled = False
            back_to_main_tab.Enabled = True
            tabeTouch.SelectTab("tabpReport_scrap")
        Catch ex As Exception
            logg("Errors occurred in tsbtnSF123_Click, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each tick swaps the button's foreground and background colours, so the warning blinks only
    ''' while the warning tab is shown and bolFlash_warning is set. And evaluates both sides, so a
    ''' missing selected tab throws here and the error is logged.
    ''' </summary>
    Private Sub tmrFlash_warning_Tick(sender As Object, e As EventArgs) Handles tmrFlash_warning.Tick
        Try
            If tabeTouch.SelectedTab.Name = "tabpWarning" And bolFlash_warning Then
                ' Both colours are read before either is written; assigning one first would lose
                ' the original value needed for the swap.
                Dim clrForeground As Color
                Dim clrBackground As Color
                clrForeground = btnWarning.ForeColor
                clrBackground = btnWarning.BackColor
                btnWarning.BackColor = clrForeground
                btnWarning.ForeColor = clrBackground
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrFlash_warning_Tick, message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses strCommand as the executable or file name with otherwise default start settings.
    ''' Dispose in Finally releases only the Process object, not the program it started.
    ''' </summary>
    Private Sub run_external_program_as_process(ByVal strCommand As String)
        Dim objProcess As New Process()
        Try
            objProcess.StartInfo.FileName = strCommand
            objProcess.Start()
        Catch ex As Exception
            logg("Errors occurred in run_external_program_as_process, message : " + ex.Message)
        Finally
            objProcess.Dispose()
        End Try

    End Sub
#End Region

#Region "backgroundworkers"
    ''' <summary>
    ''' Runs on a worker thread and only loads data. Filling the screen is left to the completed
    ''' handler, which runs on the UI thread.
    ''' </summary>
    Private Sub bgwUpdate_card_total_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwUpdate_card_total.DoWork
        Try
            If bolbgwLogging Then logg("***bgwUpdate_card_total_DoWork, doWork, start")
            load_card_total(Nothing)
        Catch ex As Exception
            logg("Exception in frmEtouch - bgwUpdate_card_total_DoWork, message: " + ex.Message)
        End Try
        If bolbgwLogging Then logg("***bgwUpdate_card_total_DoWork, doWork, done")
    End Sub

    ''' <summary>
    ''' DoWork catches its own exceptions, so this handler always runs normally. It clears the
    ''' screen and refills it with whatever load_card_total produced.
    ''' </summary>
    Private Sub bgwUpdate_card_total_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwUpdate_card_total.RunWorkerCompleted
        If bolbgwLogging Then logg("***bgwUpdate_card_total_RunWorkerCompleted, doWork, start")
        Try
            empty_card_total_screen()
            fill_card_total()
        Catch ex As Exception
            logg("Exception in frmEtouch - bgwUpdate_card_total_RunWorkerCompleted, message: " + ex.Message)
        End Try

        If bolbgwLogging Then logg("***bgwUpdate_card_total_RunWorkerCompleted, doWork, done")
    End Sub
    ''' <summary>
    ''' A request is dropped, not queued, while this worker or the machine-status worker is busy.
    ''' Calling RunWorkerAsync on a busy worker would throw, and the check also keeps the two jobs
    ''' from overlapping.
    ''' </summary>
    Private Sub update_card_total()
        Try
            If (bgwUpdate_card_total.IsBusy = False) And (bgwVerify_machine_status.IsBusy = False) Then
                bgwUpdate_card_total.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmEtouch - update_card_total, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the upper bound is capped: 130 shows as a full bar of 100. Any other value the bar
    ''' rejects is logged by the handler.
    ''' </summary>
    Private Sub bgwUpdate_consumed_time_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwUpdate_consumed_time.RunWorkerCompleted

        Try
            If intConsumed_time_percentage > 100 Then
                time_progress_bar.Value = 100
            Else
                time_progress_bar.Value = CInt(intConsumed_time_percentage)
            End If
        Catch ex As Exception
            logg("Exception in frmEtouch - bgwUpdate_consumed_time_RunWorkerCompleted, message: " + ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The timer is switched off first so that no tick starts another check while this one runs;
    ''' the completed handler switches it back on in its Finally block. The check runs only when one
    ''' of the listed tab pages is active, and its result is passed on through
    ''' bolOk_to_update_software.
    ''' </summary>
    Private Sub bgwSoftware_update_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwSoftware_update.DoWork
        tmrSoftware_update.Enabled = False
        If bolbgwLogging Then logg("***bgwSoftware_update_DoWork, doWork, start")
        Try
            If (strSoftware_update_tabpage_name = "tabpOrder" OrElse strSoftware_update_tabpage_name = "tabpOverview" OrElse strSoftware_update_tabpage_name = "tabpInfo_page" OrElse
                strSoftware_update_tabpage_name = "tabpSF99_planned_orders" OrElse strSoftware_update_tabpage_name = "tabpWarning" OrElse strSoftware_update_tabpage_name = "tabpMachine_stopped" OrElse strSoftware_update_tabpage_name = "tabpMachine_running_no_order" OrElse strSoftware_update_tabpage_name = "tabpSF114" OrElse strSoftware_update_tabpage_name = "tabpFirst_piece") Then
                If check_if_update_is_ordered_and_needed() Then
                    logg("bgwSoftware_update_DoWork :check_if_update_is_ordered_and_needed returned TRUE, setting bolOk_to_update = True ...")
                    bolOk_to_update_software = True
                Else
                    logg("bgwSoftware_update_DoWork :check_if_update_is_ordered_and_needed returned FALSE, not doing update ...")
                End If
            Else
                logg("bgwSoftware_update_DoWork : Wrong tabpage active in order to do update : [" + strSoftware_update_tabpage_name + "]")
            End If


        Catch ex As Exception
            ' This resets bolSoftware_update, which is a different flag from
            ' bolOk_to_update_software.
            bolSoftware_update = False
            logg("Exception in frmetouch - bgwSoftware_update_DoWork, message: " + ex.Message)
        End Try
        If bolbgwLogging Then logg("***bgwSoftware_update_DoWork, doWork, donw")
    End Sub
    ''' <summary>
    ''' Returns True at once if an earlier pass already set the flag, which saves another service
    ''' call. Otherwise it sends a "check" request with the MAC address and the current directory,
    ''' adding debug for company 1001. It returns True only when the first cell of the first row is
    ''' "1". A failed call, an invalid dataset or an exception all end in False.
    ''' </summary>
    Private Function check_if_update_is_ordered_and_needed() As Boolean
        Try
            If bolOk_to_update_software Then
                logg("check_if_update_is_ordered_and_needed : Returning True, skipping rest of sub.")
                Return True
            End If

            Dim j As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.check_version_upgrade)
            Dim jRet As FensavoReturnData = New FensavoReturnData
            Dim ds As New DataSet

            j.AddValue("mac_adress", get_mac_address())
            j.AddValue("startup_path", Environment.CurrentDirectory)
            If StrCompany_id = "1001" Then
                j.AddValue("debug", True)
            End If
            j.AddValue("action", "check")
            jRet = j.Execute

            If jRet.call_code = 0 Then
                ds = jRet.GetReturnValue
                If ds_is_valid(ds) Then
                    ' The comparison is late-bound on the cell value: "1" gives True, and any
                    ' other value, such as "0", gives False.
                    If ds.Tables(0).Rows(0)(0) = "1" Then
                        logg("check_if_update_is_ordered_and_needed : Returning True, normal check.")
                        Return True
                    Else
                        logg("check_if_update_is_ordered_and_needed : Returning False, normal check.")
                        Return False
                    End If
                End If
            Else
                logg("check_if_update_is_ordered_and_needed : Error when calling executeJson-method check_version_upgrade, call_message : " + jRet.call_message + vbNewLine +
                     "Returning False")
            End If

        Catch ex As Exception
            logg("Exception in frmetouch.check_if_update_is_ordered_and_needed, message : " + ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends the "update" request with update_ordered set to False. On success it shows a
    ''' three-second message and starts the new-version loader. The flag is never reset here, so
    ''' after a failed request the next cycle skips the check and tries the update again. The timer
    ''' is re-enabled in every case.
    ''' </summary>
    Private Sub bgwSoftware_update_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSoftware_update.RunWorkerCompleted
        Try

            If bolOk_to_update_software Then
                logg("bgwSoftware_update_RunWorkerCompleted : bolOk_to_update_software = True, calling ExecuteJson check_version_update-method, action = 'update' ")

                Dim j As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.check_version_upgrade)
                Dim jRet As FensavoReturnData
                j.AddValue("action", "update")
                j.AddValue("machine_id", strMachine_id)
                j.AddValue("mac_adress", get_mac_address())
                j.AddValue("startup_path", Environment.CurrentDirectory)
                j.AddValue("version", StrVersion)
                j.AddValue("update_ordered", False)
                jRet = j.Execute
                If jRet.call_code = 0 Then
                    logg("bgwSoftware_update_RunWorkerCompleted : Returned from call to check_version_upgrade with " + vbNewLine +
                         "mac_adress : [" + get_mac_address() + "], machine_id [" + strMachine_id + "], startup_path [" + Environment.CurrentDirectory + "], version [" + StrVersion + "]" + vbNewLine +
                         "(update_ordered should now be 0 for this record in object_system_update)")
                    show_three_second_message(tlFensavo.Tl(7011), Me.ParentForm, Nothing, 3)
                    Loader.get_new_version_loader()
                Else
                    logg("bgwSoftware_update_RunWorkerCompleted : Returned from call to ExecuteJson-method check_version_upgrade with error : " + jRet.call_message + vbNewLine +
                         "translation_phrase : " + CStr(jRet.call_message_translation))
                End If
            Else
                logg("bgwSoftware_update_RunWorkerCompleted : bolOk_to_update_software = False, not doing anything ...")
            End If

        Catch ex As Exception
            logg("bgwSoftware_update_RunWorkerCompleted :Exception occurred, message : " + ex.Message)
        Finally
            tmrSoftware_update.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the files in fensavo_log under the current directory whose last write time is more
    ''' than 24 hours old. For example, a file written 25 hours ago is removed and one written 23
    ''' hours ago is kept. CreateDirectory does nothing if the folder exists and otherwise makes
    ''' sure GetFiles has a folder to read.
    ''' </summary>
    Private Sub bgwRemove_logg_files_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwRemove_logg_files.DoWork
        Dim objFileInfo As IO.FileInfo
        If bolbgwLogging Then logg("***bgwRemove_logg_files_DoWork, doWork, start")
        Try
            Dim strExcel_file_path As String = IO.Directory.GetCurrentDirectory() + IO.Path.DirectorySeparatorChar + "fensavo_log"
            IO.Directory.CreateDirectory(strExcel_file_path)
            Dim arrFiles = IO.Directory.GetFiles(strExcel_file_path)
            If Not arrFiles Is Nothing Then
                For Each strFile In arrFiles
                    objFileInfo = My.Computer.FileSystem.GetFileInfo(strFile)
                    If Not objFileInfo Is Nothing Then
                        If objFileInfo.LastWriteTime < Now.AddHours(-24) Then
                            ' Each file has its own Try, so a locked file is logged and the
                            ' remaining files are still checked.
                            Try
                                My.Computer.FileSystem.DeleteFile(strFile)
                            Catch ex As Exception
                                logg("Exception in frmetouch - bgwRemove_logg_files_DoWork Unable to remove the file: " + strFile + ", message: " + ex.Message)
                            End Try
                        End If
                    End If
                Next


            End If
        Catch ex As Exception
            logg("Exception in frmetouch - bgwRemove_logg_files_DoWork, message: " + ex.Message)
        End Try
        If bolbgwLogging Then logg("***bgwRemove_logg_files_DoWork, doWork, done")
    End Sub

    ''' <summary>
    ''' The busy check stops a slow cleanup pass from being started twice.
    ''' </summary>
    Private Sub tmrRemove_logg_files_Tick(sender As Object, e As EventArgs) Handles tmrRemove_logg_files.Tick
        Try
            If bgwRemove_logg_files.IsBusy = False Then
                bgwRemove_logg_files.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmetouch - tmrRemove_logg_files_tick, message: " + ex.Message)
        End Try
    End Sub
#End Region

#Region "utils"
    ''' <summary>
    ''' Returns the pallet flag number of the selected running order, or -1 when none is selected or
    ''' an error occurs. An empty entry triggers a reload of the running orders first.
    ''' selected_running is checked again afterwards, and only a positive index returns a value.
    ''' </summary>
    Public Function get_selected_pallet_flag_no() As Integer
        Try
            If selected_running = 0 Then Return -1
            If IsNothing(r_pallet_flag_no(selected_running)) Then
                Dim i As Integer = 0
                read_running_orders(i, False)
            End If
            If selected_running > 0 Then
                Return r_pallet_flag_no(selected_running)
            End If
        Catch ex As Exception
            logg("Errors occurred in get_selected_pallet_flag_no, message :" + ex.Message)
        End Try
        Return -1
    End Function
    ''' <summary>
    ''' Returns the card number as text, or "-1" when no order is selected, the entry is empty or an
    ''' error occurs.
    ''' </summary>
    Public Function get_selected_card_no() As String
        Try
            If selected_running = 0 Then
                Return CStr(-1)
            End If
            If IsNothing(r_cardno(selected_running)) Then
                Return CStr(-1)
            End If
            Return r_cardno(selected_running).ToString
        Catch ex As Exception
            logg("Errors occurred in get_selected_card_no, message : " + ex.Message)
            Return "-1"
        End Try

    End Function
    ''' <summary>
    ''' The stored value is the pallet flag number that tsbtnSF121_Click writes into its print
    ''' requests.
    ''' </summary>
    Public Sub set_pallet_flag_no(ByVal iPallet_flag_no As Integer)
        intPallet_flag = iPallet_flag_no
    End Sub
    Private Sub tmrSF88_Tick(sender As Object, e As EventArgs) Handles tmrSF88.Tick
        Try
            ' The worker is skipped while busy, so ticks never overlap a running pass.
            If bgwSF88.IsBusy = False Then
                bgwSF88.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrSF88_Tick, message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Scans the stop codes that belong to the selected group and stops at the first active one. It
    ''' lists that code, copies it into the *_group arrays and shows its info. iSF129 counts the
    ''' inactive codes in the group that come before it, so that count is the slot used. For
    ''' example, inactive, inactive, active stores the code at slot 2. With no list selection the
    ''' index lookup throws, and the error is logged.
    ''' </summary>
    Private Sub btnStopreason_group_helptext_Click(sender As Object, e As EventArgs) Handles btnStopreason_group_helptext.Click
        Dim i As Integer = 0
        Dim iSF129 As Integer = 0
        Dim strStop_reason_id As String
        Dim iSelected_index As Integer
        Try
            iSelected_index = lstStopreason_group.SelectedIndex
            strStop_reason_id = stopreason_group_id(iSelected_index)
            Dim iNo_of_stop_codes As Integer = UBound(gen_stop_code)
            lstSelect_stop_reason.Items.Clear()
            While i <= iNo_of_stop_codes
                If strStop_reason_id = gen_stop_group(i) Then
                    If gen_stop_code_active(i) = "True" Then
                        ' The 700 spaces push the code far to the right, so a normal-width list
                        ' shows only the description while the item text still ends with the code.
                        lstSelect_stop_reason.Items.Add(gen_stop_description(i) + Space(700) + gen_stop_code(i))
                        gen_stop_description_group(iSF129) = gen_stop_description(i)
                        gen_stop_text_flag_group(iSF129) = gen_stop_text_flag(i)
                        gen_stop_code_group(iSF129) = gen_stop_code(i)
                        consumption_tool_group(iSF129) = consumption_tool(i)
                        lstSelect_stop_reason.SelectedIndex = 0
                        btnInfo_Click(Nothing, Nothing)
                        Exit While
                    Else
                        iSF129 += 1
                    End If
                End If
                i += 1
            End While
        Catch ex As Exception
            logg("Errors occurred in btnStopreason_group_helptext_Click, message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Finds the position of strStop_code in gen_stop_code and returns True when that position's
    ''' countdown seconds are negative. For example, codes A and B with seconds 30 and -1 give True
    ''' for B. A code that is not found leaves the index at the array length, which skips the check
    ''' when both arrays are the same length, so the result stays False.
    ''' </summary>
    Private Function check_manual_countdown_of_stopreason(ByVal strStop_code As String) As Boolean
        Dim strEntry As String
        Dim sIndex As Integer = 0
        Dim bolStop_counter As Boolean = False
        Try
            If Not IsNothing(gen_stop_code) Then
                For Each strEntry In gen_stop_code
                    If strEntry = strStop_code Then Exit For
                    sIndex += 1
                Next
            Else
                Return False
            End If
            If Not IsNothing(gen_countdown_time_seconds) Then
                If sIndex <= UBound(gen_countdown_time_seconds) Then
                    If gen_countdown_time_seconds(sIndex) >= 0 Then
                        bolStop_counter = False
                    Else
                        bolStop_counter = True
                    End If
                End If
            Else
                bolStop_counter = False
            End If
        Catch ex As Exception
            logg("Errors occurred in check_manual_countdown_of_stopreason, message : " + ex.Message)
            bolStop_counter = False
        End Try
        Return bolStop_counter
    End Function
    ''' <summary>
    ''' Shows the SF129 panel while an order runs. The texts are filled only when the label is
    ''' blank, so they are computed once until the label is cleared.
    ''' </summary>
    Private Sub tmrSF129_Tick(sender As Object, e As EventArgs) Handles tmrSF129.Tick
        Try
            If is_order_running() Then
                If Trim(lblSF129_text.Text) = "" Then
                    update_sf129_texts()
                    gpbSF129.BringToFront()
                    gpbSF129.Visible = True
                Else
                    gpbSF129.BringToFront()
                    gpbSF129.Visible = True
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrSF128_Tick, message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Hides the panel behind other controls and puts it back at its fixed position, 895,782.
    ''' </summary>
    Private Sub SF129_hide()
        Try
            gpbSF129.SendToBack()
            gpbSF129.Visible = False
            gpbSF129.Location = New System.Drawing.Point(895, 782)
        Catch ex As Exception
            logg("Errors occurred in sf129_hide, message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Points the materials grid at a default settings file and a machine-specific settings file
    ''' under user_files\eTouch_XML; for machine M7 the second is etSF129_materials_M7.xml. The grid
    ''' is then placed in column 0, row 1 of the layout, spanning two columns and filling the cell.
    ''' </summary>
    Private Sub init_SF129_material_grid()
        Try
            ucSF129_materials_etouch.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory + "\user_files\eTouch_XML\etSF129_materials_default.xml"
            ucSF129_materials_etouch.functionspecific_settings_file = Directory.GetCurrentDirectory + "\user_files\eTouch_XML\etSF129_materials_" + strMachine_id + ".xml"
            usFensavo.Overview_xml_filename = ""
            ucSF129_materials_etouch.UseDeafultFont = False
            ucSF129_materials_etouch.forced_admin_rights = True
            ucSF129_materials_etouch.owner = strMachine_id
            ucSF129_materials_etouch.Size = gpbMaterial.Size
            ucSF129_materials_etouch.Parent = tlpSF129
            tlpSF129.Controls.Add(ucSF129_materials_etouch, 0, 1)
            ucSF129_materials_etouch.Dock = DockStyle.Fill
            tlpSF129.SetColumnSpan(ucSF129_materials_etouch, 2)
            ucSF129_materials_etouch.Visible = True
        Catch ex As Exception
            logg("Errors occurred in init_SF129_material_grid, message : " + ex.Message)
        End Try
    End Sub
#End Region

End Class
