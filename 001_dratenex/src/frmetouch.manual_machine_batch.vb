' Handles operator documentation, manual machine run/stop, reporting of good quantities, a machine
' calendar check and an on-screen keyboard for batch entry, all as parts of the one form.
' get_document_ds builds the document list, either from PDF and shortcut files in a folder named
' by the part number or from the web service. The run and stop buttons send a status of "R" or "S"
' through FensavoJsonSendData, then reset the form's shared flags and button colours. The add
' button picks a running card number and either calls report_good_qty or sends the operator to
' another tab first. The batch keys append text to whichever batch textbox last recorded itself in
' strFokus, so a focus handler must run before the keys have any effect.
#Region "Imports"

Imports dorvario.fensavo_ws
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.OpcValueTypes
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.io
Imports System.IO.StringReader
Imports System.Management
Imports DevExpress.XtraBars
Imports System.Math
Imports SharpZipLib
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports DevExpress.XtraGauges
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Spreadsheet
Imports System.Runtime.Remoting
Imports DevExpress.XtraReports
Imports Newtonsoft.Json
Imports DevExpress.XtraLayout
Imports Advantech.Adam
Imports DevExpress.XtraCharts
Imports System.Web.Services.Protocols

#End Region

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Methods"

#Region " Operator documentation "


    ''' <summary>
    ''' Builds the document DataSet according to strDocument_type. Type "1" scans a folder on disk,
    ''' type "2" replaces the result with the web service's DataSet, and "99" or any other value
    ''' returns an empty DataSet. Type "1" also fills the form arrays arrDocument_text and
    ''' brDocument as a side effect. On an exception the error is logged and whatever ds_return
    ''' holds at that point is returned.
    ''' </summary>
    Private Function get_document_ds() As DataSet
        Dim int_pdf_file_counter As Integer = 0
        Dim strTest As String
        Dim ds_return As New DataSet
        Dim result_table As DataTable = New DataTable
        Dim datat As DataTable
        Dim pdf_file_if_names As DateTime
        Dim days As Integer
        Dim row_document As DataRow

        Try

            Select Case strDocument_type

                Case "1"


                    ' When the part folder does not exist, the DataSet is returned with no tables
                    ' and the document arrays are left as they were.
                    If (System.IO.Directory.Exists(strDocument_base_folder & "\" & strDocument_part_no)) Then

                        Dim files() As System.String = System.IO.Directory.GetFiles(strDocument_base_folder & "\" & strDocument_part_no & "\", "*.pdf")

                        ' Upper bound, not a count. With no PDFs it is -1, and ReDim to -1
                        ' produces empty arrays.
                        Dim files_counter As Integer = files.Length - 1

                        ' Both arrays are indexed in step: entry i of arrDocument_text is the file
                        ' name, and entry i of brDocument is the brush used for that name.
                        ReDim arrDocument_text(files_counter)
                        ReDim brDocument(files_counter)


                        For Each file As String In files

                            Dim fi As New System.IO.FileInfo(file)

                            arrDocument_text(int_pdf_file_counter) = fi.Name

                            pdf_file_if_names = fi.LastWriteTime

                            ' DateDiff counts calendar-day boundaries, so a file written late
                            ' yesterday counts as 1 day old. A file 25 days old gets a black
                            ' brush; one 3 days old gets red, which marks it as recent.
                            days = DateDiff(DateInterval.Day, pdf_file_if_names, Now)

                            If days > 20 Then
                                brDocument(int_pdf_file_counter) = Brushes.Black
                            Else
                                brDocument(int_pdf_file_counter) = Brushes.Red
                            End If

                            int_pdf_file_counter += 1

                        Next

                        ' Shortcut files are listed after the PDFs. Only these shortcut entries
                        ' become rows in result_table; the PDFs appear only in the arrays.
                        Dim files_ink() As System.String = System.IO.Directory.GetFiles(strDocument_base_folder & "\" & strDocument_part_no & "\", "*.lnk")

                        Dim column As DataColumn
                        column = New DataColumn("document_path", System.Type.GetType("System.String"))
                        result_table.Columns.Add(column)
                        column = New DataColumn("description", System.Type.GetType("System.String"))
                        result_table.Columns.Add(column)
                        column = New DataColumn("age_days", System.Type.GetType("System.String"))
                        result_table.Columns.Add(column)

                        ' Extends the upper bound for the shortcuts. For example, 3 PDFs (bound 2)
                        ' plus 2 links gives bound 4, and the links take indices 3 and 4 because
                        ' int_pdf_file_counter continues from the PDF loop. brDocument is not
                        ' resized, so it keeps only the PDF entries.
                        files_counter = files_counter + files_ink.Length

                        ' Preserve keeps the PDF names already stored at the lower indices.
                        ReDim Preserve arrDocument_text(files_counter)

                        For Each file As String In files_ink

                            Dim fi As New System.IO.FileInfo(file)

                            arrDocument_text(int_pdf_file_counter) = fi.Name

                            pdf_file_if_names = fi.LastWriteTime

                            days = DateDiff(DateInterval.Day, pdf_file_if_names, Now)

                            row_document = result_table.NewRow

                            row_document("document_path") = arrDocument_text(int_pdf_file_counter)
                            row_document("description") = ""
                            ' The age_days column is typed String, so the integer day count is
                            ' stored as text.
                            row_document("age_days") = days
                            result_table.Rows.Add(row_document)

                            int_pdf_file_counter += 1

                        Next

                        ' The table is attached only in this branch, when the folder exists.
                        ds_return.Tables.Clear()
                        ds_return.Tables.Add(result_table)

                    End If

                Case "2"

                    ' The proxy is rebuilt before the service call so the call goes through the
                    ' current proxy settings.
                    If BolProxy Then objws = webservicelocal_proxy()

                    ' The service result replaces the local DataSet entirely, including its table
                    ' layout.
                    ds_return = objws.fensavo_get_order_document_3_0(StrCompany_id, StrCompany_key, strDocument_card_no)

                Case "99"

            End Select

        Catch ex As Exception

            logg("Error load_document_viewer(), " & ex.Message)

        End Try

        Return ds_return
    End Function

#End Region

#Region " Manual machine "

    ''' <summary>
    ''' Sends the stop status "S" for the current machine, then switches the form to its stop state.
    ''' The server result only decides bolManual_machine_status, m_status and the two button
    ''' colours. All other flags, indicators and screens are reset whether or not the call
    ''' succeeded.
    ''' </summary>
    Private Sub btnManul_machine_stop_time_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManual_machine_stop_time.Click
        Try
            Dim vbcall As FensavoJsonSendData
            Dim vbreturn As FensavoReturnData
            Dim SUO_dr As DataRow
            Dim strTS_recalculation As String

            vbcall = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_manual_machine_status)
            vbreturn = New FensavoReturnData

            ' Cleared before the call so that a failed call leaves the status False.
            bolManual_machine_status = False

            If BolProxy Then objws = webservicelocal_proxy()

            ' Any exception from Execute is turned into call code 6 with translation 6987, so the
            ' check below still shows a message instead of leaving the handler.
            Try
                vbcall.AddValue("machine_id", strMachine_id)
                vbcall.AddValue("machine_status", "S")
                vbreturn = vbcall.Execute()
            Catch ex As Exception
                vbreturn.call_code = 6
                vbreturn.call_message_translation = 6987
            End Try

            If Not vbreturn.call_code = 0 Then
                If vbreturn.call_message_translation <> 0 Then
                    ' Style 48 is the exclamation icon; "[X]" in the translated text is turned
                    ' into a line break.
                    MsgBox(tlFensavo.Tl(vbreturn.call_message_translation).Replace("[X]", vbCrLf), 48, StrApp)
                Else
                    MsgBox(vbreturn.call_message, 48, StrApp)
                End If
                bolManual_machine_status = False
            Else

                m_status = "S"
                bolManual_machine_status = True
            End If

            If bolManual_machine_status Then
                Me.btnManual_machine_run_time.BackColor = System.Drawing.Color.Green
                Me.btnManual_machine_stop_time.BackColor = System.Drawing.SystemColors.Control
            Else
                Me.btnManual_machine_run_time.BackColor = System.Drawing.SystemColors.Control
                Me.btnManual_machine_stop_time.BackColor = System.Drawing.Color.Red
            End If

            ' These indicators show the stopped state even when the server call failed.
            m_status_sign.BackColor = Color.Firebrick
            btnEnter_first_p_machine_status.BackColor = Color.Red

            ' These flags are cleared so that no running, scrap, pallet or history entry mode
            ' carries over into the stop screen.
            bolMachine_running = False
            bolSUO = False
            bolUpdateUncodedStopWithText = False
            bolStop_reason_history_edit = False

            lblStop_reason_caption.Text = tlFensavo.Tl(614) & "  - " & strMachine_id
            lblStop_reason_desc_start.Visible = False
            lblStop_reason_desc_stopp.Visible = False
            lblStop_reason_desc_time.Visible = False
            lblStop_reason_description.Visible = False
            lblStop_reason_description_caption.Visible = False

            bolPallet = False

            bolStop_send = False

            bolScrap_history = False
            bolHistory = False

            bolEnter_scrap = False

            'Deactivate GUI
            back_to_main_tab.Enabled = False
            ' Toggling Enabled off and on restarts the timer's interval from this moment.
            tmrControl.Enabled = False
            tmrControl.Enabled = True
            lblStop_reason_caption.Text = tlFensavo.Tl(614)
            lstSelect_stop_reason.SelectedIndex = -1

            ' In prepare mode the setup-time screen is shown; otherwise the stop-reason menu
            ' handler is invoked directly with no sender.
            If strPrepare_status = "on" Then

                update_setup_time_screen()

                lstStopreason_group.SelectedIndex = -1

            Else

                stop_reason_menu_Click(Nothing, Nothing)

            End If

            tmrUpdate_overview.Enabled = False

            ' Swaps which button is enabled, so the next possible action is run.
            If Me.btnManual_machine_stop_time.Enabled = True Then
                btnManual_machine_stop_time.Enabled = False
                btnManual_machine_run_time.Enabled = True
            End If

        Catch ex As Exception

            logg("Errors occurred in btnManual_machine_stop_time, message : " & ex.Message)

        Finally
            ' Runs even after an exception, so the main-tab control is never left disabled by this
            ' handler.
            back_to_main_tab.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Sends the run status "R" for the machine. It requires a current order, and it requires an
    ''' operator at the machine unless special function 216 is active. Either check failing exits
    ''' before anything is sent. Unlike stop, it resets no entry flags and does not catch errors
    ''' outside the service call.
    ''' </summary>
    Private Sub btnManul_machine_run_time_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManual_machine_run_time.Click
        Dim SUOError As Boolean
        Dim vbcall As FensavoJsonSendData
        Dim vbreturn As FensavoReturnData

        If p_order_no Is Nothing Then
            show_three_second_message(tlFensavo.Tl(5669), Me.ParentForm)

            Exit Sub
        End If

        If Not special_function216_status = "active" Then
            ' When the service reports no operator present, the handler shows a message and
            ' returns with the machine status unchanged.
            If Not objws.fensavo_get_operator_present_at_machine(StrCompany_id, StrCompany_key, strMachine_id) Then Call MsgBox(tlFensavo.Tl(187) & " " & tlFensavo.Tl(1573) & ".", MsgBoxStyle.Information, "Fensavo eTouch") : Exit Sub
        End If

        ' SUOError is a local that is not assigned here, so it is False and the manual-machine
        ' timer is always restarted.
        If Not SUOError Then
            tmrManual_machine.Enabled = False
            tmrManual_machine.Enabled = True
        End If

        If BolProxy Then objws = webservicelocal_proxy()

        vbcall = New FensavoJsonSendData(FensavoJsonFunctions.Functions.update_manual_machine_status)
        vbreturn = New FensavoReturnData

        Try
            vbcall.AddValue("machine_id", strMachine_id)
            vbcall.AddValue("machine_status", "R")
            vbreturn = vbcall.Execute()
        Catch ex As Exception
            ' The same fallback as in the stop handler: a thrown call becomes code 6 with
            ' translation 6987.
            vbreturn.call_code = 6
            vbreturn.call_message_translation = 6987
        End Try

        If vbreturn.call_code = 0 Then
            bolManual_machine_status = True
        Else
            If vbreturn.call_message_translation <> 0 Then
                ' Style 16 is the critical icon.
                MsgBox(tlFensavo.Tl(vbreturn.call_message_translation).Replace("[X]", vbCrLf), 16, StrApp)

            Else
                MsgBox(vbreturn.call_message, 16, StrApp)
            End If
            bolManual_machine_status = False
        End If

        If bolManual_machine_status Then
            btnManual_machine_run_time.BackColor = System.Drawing.Color.Green
            btnManual_machine_stop_time.BackColor = System.Drawing.SystemColors.Control
        Else
            btnManual_machine_run_time.BackColor = System.Drawing.SystemColors.Control
            btnManual_machine_stop_time.BackColor = System.Drawing.Color.Red
        End If

        ' Both indicators turn green regardless of the server result.
        m_status_sign.BackColor = Color.Green
        btnEnter_first_p_machine_status.BackColor = Color.Green

        ' The integer 1 converts to True for this Boolean flag.
        bolMachine_running = 1

        last_stop_reason.Text = "---"

        If btnManual_machine_run_time.Enabled = True Then
            btnManual_machine_run_time.Enabled = False
            btnManual_machine_stop_time.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reports one good piece on the selected running card. The card comes from r_cardno, using
    ''' slot 1, slot 2 or the chosen index in selected_running. The entry flags are cleared first.
    ''' Nothing happens when r_cardno is Nothing, and exceptions, including those from
    ''' report_good_qty, are logged here.
    ''' </summary>
    Private Sub btnManul_machine_add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManual_machine_add.Click
        Try

            bolEnter_good = False
            bolEnter_scrap = False
            bolReg_scrap_manuell = False

            If Not IsNothing(r_cardno) Then
                strManual_machine_card_no = ""

                ' With a single order, slot 1 is always used.
                If Not bolMulti_orders Then
                    selected_running = 1
                End If

                If bolMulti_orders Then

                    ' In multi-order mode, an upper bound of 1 means only slot 1 holds an order,
                    ' so it is selected automatically.
                    If UBound(r_cardno) = 1 Then
                        selected_running = 1
                        intChoose_running_orders = 1
                    End If

                End If

                If selected_running = 1 Then
                    strManual_machine_card_no = r_cardno(1)
                End If

                If selected_running = 2 Then
                    strManual_machine_card_no = r_cardno(2)
                End If

                ' When the operator has chosen among running orders, the chosen index overrides
                ' the slot picked above.
                If bolChoose_running_orders Then
                    strManual_machine_card_no = r_cardno(selected_running)
                End If

                ' selected_running of -1 means no order is selected; a warning is shown and
                ' nothing is reported.
                If strManual_machine_card_no = "" Or selected_running = -1 Then
                    MsgBox(tlFensavo.Tl(1231) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(880))

                Else

                    ' With special function 217, the selection is stored and the good-quantity tab
                    ' is opened instead of reporting immediately.
                    If special_function217_status = "active" Then
                        strLast_card_no_selected = strManual_machine_card_no
                        strLast_wo_selected = r_porder(selected_running)
                        strLast_op_selected = r_op_number(selected_running)
                        tabeTouch.SelectTab(tabpGood_qty)
                    Else

                        If (selected_running > 0 Or intChoose_running_orders > 0) And strManual_machine_card_no <> "" Then
                            ' intEnter_good = 2 means an employee must be entered first.
                            ' bolManual_machine_emp records that the employee tab was opened from
                            ' this button.
                            If Not intEnter_good = 2 Then
                                bolManual_machine_emp = False
                                ' Reports a quantity of 1 with an empty note, passing this
                                ' handler's name for logging.
                                report_good_qty(strManual_machine_card_no, 1, "", "btnManual_machine_add")
                            Else
                                bolManual_machine_emp = True
                                txtEmployee.Text = ""
                                tabeTouch.SelectTab(tabpEmployee)
                                txtEmployee.Focus()
                            End If
                        End If

                    End If

                End If


            End If

        Catch ex As Exception

            logg("Errors occurred in btnManual_machine_add, message : " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Sends a report_quantity call for the card and updates local counters on success. Card "0" is
    ''' rejected: a message is shown, an audit row is written through dratenex_sysadm_3_0, and the
    ''' method exits. Execute is not wrapped in a Try here, so its exceptions reach the caller.
    ''' </summary>
    Private Sub report_good_qty(ByVal card_no As String, ByVal good_qty As Double, ByVal strgood_note As String, Optional ByVal strCalling_function As String = "")
        Dim strTime As String
        Dim tid As Date
        Dim success As Boolean
        Dim resultc As String
        Dim vbcall As FensavoJsonSendData
        Dim vbreturn As FensavoReturnData

        If card_no = "0" Then
            If strCalling_function <> "" Then
                logg("Trying to report on card_no 0 (This should not occurr, but has, at CaltaDex), called from [" & strCalling_function & "]")
            End If


            show_three_second_message(tlFensavo.Tl(7132), Me.ParentForm)

            Dim strerror_text As String
            Dim strSql As String

            strerror_text = "Trying to report on card_no 0 (This should not occurr, but has, at CaltaDex), called from [" & strCalling_function & "]"
            ' Each embedded value has its single quotes doubled so that it stays inside its SQL
            ' string literal.
            strSql = "insert into object_audit_log (date_time, username, application, text, company_id, log_type) values('" & Now & "', '" & Replace(strMachine_id, "'", "''") & "','fensavo_eTouch','" & Replace(strerror_text, "'", "''") & "','" & Replace(StrCompany_id, "'", "''") & "','card_no=0')"

            objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, strMachine_id, strSql)
            Exit Sub
        End If

        ' The transaction time is shifted back by intTime_diff seconds. For example, with
        ' intTime_diff = 30 at 10:00:30 the reported time is 10:00:00.
        tid = DateAdd(DateInterval.Second, 0 - intTime_diff, Now)

        strTime = tid.ToString

        vbcall = New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_quantity)
        vbcall.AddValue("card_no", card_no)
        vbcall.AddValue("good_qty", good_qty)
        vbcall.AddValue("good_note", strgood_note)
        vbcall.AddValue("trans_time", strTime)
        vbcall.AddValue("machine_id", machine_id)
        vbcall.AddValue("assign_porder", True)
        vbcall.AddValue("manufact_order_no", strLast_wo_selected)
        ' The employee sent is the pallet machine-responsible value when it is set; otherwise it
        ' is the machine id.
        vbcall.AddValue("employee", IIf(strPallet_flag_good_machine_resp = "", strMachine_id, strPallet_flag_good_machine_resp))

        vbreturn = vbcall.Execute()

        If vbreturn.call_code = 0 Then
            success = True
        Else
            success = False
        End If

        If success = True Then
            If special_function2_status = "active" Then
                ' The counter rises by one per successful report, whatever good_qty was, and is
                ' held at zero or above.
                dblCurrent_detail = dblCurrent_detail + 1
                If dblCurrent_detail < 0 Then dblCurrent_detail = 0
                SF2_detail(intCurrent_location) = dblCurrent_detail
                lblSF2_details.Text = SF2_detail(intCurrent_location)
                ' Takes the first 16 characters of the current date-time string, whose format
                ' depends on the culture.
                lblSF2_time.Text = Strings.Left(Now, 16)
            End If

            ' The counters are copied from the form field dblGood_qty, not from the good_qty
            ' argument.
            dblManual_qty = dblGood_qty
            dblMachine_manual_qty = dblGood_qty

            strCard_total = dblGood_qty
        Else
            If vbreturn.call_message_translation <> 0 Then
                MsgBox(tlFensavo.Tl(vbreturn.call_message_translation) & ".", 48, tlFensavo.Tl(581))
            Else
                MsgBox(tlFensavo.Tl(1172) & "." & tlFensavo.Tl(1173), 48, tlFensavo.Tl(581))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Derives the manual machine status from the shift: shift 0 means not running, and any other
    ''' shift means running. The timer is then restarted.
    ''' </summary>
    Private Sub tmrManual_machine_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrManual_machine.Tick
        Dim SUOError As Boolean

        Try

            If intShift = 0 Then
                bolManual_machine_status = False
            Else
                bolManual_machine_status = True
            End If

            If Not SUOError Then
                tmrManual_machine.Enabled = False
                tmrManual_machine.Enabled = True
            End If
        Catch ex As Exception
            logg("Error tmrManual_machine_Tick, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether the machine has a calendar still valid 5 days from now, using the first row
    ''' of object_calendar_schedule_machine_view. bolValid_calendar becomes True when that row's
    ''' object_no is this machine and its stop_date is null or later than the check date. It becomes
    ''' False when the view has no rows. The flag is left unchanged when the machine id is empty,
    ''' the DataSet is Nothing or the object_no differs.
    ''' </summary>
    Private Sub check_valid_calendar()

        Try
            If Not strMachine_id = "" Then

                Dim dt As DateTime
                Dim ds As DataSet

                ' The check date is today plus 5 days. For example, a stop_date only 3 days away
                ' is not later than it, so the calendar counts as invalid.
                dt = DateAdd(DateInterval.Day, 5, Now)

                If BolProxy Then objws = webservicelocal_proxy()

                ds = objws.fensavo_get_valid_calendars(StrCompany_id, StrCompany_key, 2, strMachine_id, dt)

                If Not ds Is Nothing Then

                    If ds.Tables("object_calendar_schedule_machine_view").Rows.Count > 0 Then

                        If strMachine_id = ds.Tables("object_calendar_schedule_machine_view").Rows(0)("object_no") Then

                            If IsDBNull(ds.Tables("object_calendar_schedule_machine_view").Rows(0)("stop_date")) Then
                                bolValid_calendar = True
                            Else
                                If ds.Tables("object_calendar_schedule_machine_view").Rows(0)("stop_date") > dt Then
                                    bolValid_calendar = True
                                Else
                                    bolValid_calendar = False
                                End If
                            End If

                        End If

                    Else

                        bolValid_calendar = False

                    End If

                End If
            End If
        Catch ex As Exception
            logg("Error check_valid_calendar, " & ex.Message)
        End Try
    End Sub

#End Region

#Region " Batch-numbers "

    ''' <summary>
    ''' Fills colButton_batch with the letter keys, then w, then the digit keys. The minus, dot,
    ''' divide, space and backspace keys are not added.
    ''' </summary>
    Private Sub add_colButton_batch()
        colButton_batch.Add(btnBatch_a)
        colButton_batch.Add(btnBatch_b)
        colButton_batch.Add(btnBatch_c)
        colButton_batch.Add(btnBatch_d)
        colButton_batch.Add(btnBatch_e)
        colButton_batch.Add(btnBatch_f)
        colButton_batch.Add(btnBatch_g)
        colButton_batch.Add(btnBatch_h)
        colButton_batch.Add(btnBatch_i)
        colButton_batch.Add(btnBatch_j)
        colButton_batch.Add(btnBatch_k)
        colButton_batch.Add(btnBatch_l)
        colButton_batch.Add(btnBatch_m)
        colButton_batch.Add(btnBatch_n)
        colButton_batch.Add(btnBatch_o)
        colButton_batch.Add(btnBatch_p)
        colButton_batch.Add(btnBatch_q)
        colButton_batch.Add(btnBatch_r)
        colButton_batch.Add(btnBatch_s)
        colButton_batch.Add(btnBatch_t)
        colButton_batch.Add(btnBatch_u)
        colButton_batch.Add(btnBatch_v)
        colButton_batch.Add(btnBatch_x)
        colButton_batch.Add(btnBatch_y)
        colButton_batch.Add(btnBatch_z)
        colButton_batch.Add(btnBatch_aa)
        colButton_batch.Add(btnBatch_ae)
        colButton_batch.Add(btnBatch_oo)

        colButton_batch.Add(btnBatch_w)

        colButton_batch.Add(btnBatch_0)
        colButton_batch.Add(btnBatch_1)
        colButton_batch.Add(btnBatch_2)
        colButton_batch.Add(btnBatch_3)
        colButton_batch.Add(btnBatch_4)
        colButton_batch.Add(btnBatch_5)
        colButton_batch.Add(btnBatch_6)
        colButton_batch.Add(btnBatch_7)
        colButton_batch.Add(btnBatch_8)
        colButton_batch.Add(btnBatch_9)
        colButton_batch.Add(btnBatch_0)
    End Sub

    ''' <summary>
    ''' strFokus records which batch field the on-screen keys should write into.
    ''' </summary>
    Private Sub txtBatch_batch_no_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatch_batch_no.GotFocus
        strFokus = "Batch no"
    End Sub

    Private Sub txtBatch_batch_qty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatch_batch_qty.GotFocus
        strFokus = "Batch qty"
    End Sub

    Private Sub txtBatch_batch_supplier_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatch_batch_supplier.GotFocus
        strFokus = "Batch supplier"
    End Sub

    ''' <summary>
    ''' Appends the pressed key's caption (read late-bound from sender.Text) to the field named by
    ''' strFokus. An unknown value clears strFokus, so key presses do nothing until a batch field
    ''' gets focus again.
    ''' </summary>
    Private Sub btnBatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    btnBatch_a.Click, btnBatch_b.Click, btnBatch_c.Click, btnBatch_d.Click, btnBatch_e.Click, btnBatch_f.Click, btnBatch_g.Click, btnBatch_h.Click, btnBatch_i.Click, btnBatch_j.Click,
    btnBatch_k.Click, btnBatch_l.Click, btnBatch_m.Click, btnBatch_n.Click, btnBatch_o.Click, btnBatch_p.Click, btnBatch_q.Click, btnBatch_r.Click, btnBatch_s.Click, btnBatch_t.Click,
    btnBatch_u.Click, btnBatch_v.Click, btnBatch_x.Click, btnBatch_y.Click, btnBatch_z.Click, btnBatch_aa.Click, btnBatch_ae.Click, btnBatch_oo.Click, btnBatch_0.Click, btnBatch_1.Click,
    btnBatch_2.Click, btnBatch_3.Click, btnBatch_4.Click, btnBatch_5.Click, btnBatch_6.Click, btnBatch_7.Click, btnBatch_8.Click, btnBatch_9.Click, btnBatch_minus.Click, btnBatch_dot.Click, btnBatch_divide.Click
        Try
            Select Case strFokus
                Case "Batch no"
                    txtBatch_batch_no.Text = txtBatch_batch_no.Text & sender.Text
                Case "Batch qty"
                    txtBatch_batch_qty.Text = txtBatch_batch_qty.Text & sender.Text
                Case "Batch supplier"
                    txtBatch_batch_supplier.Text = txtBatch_batch_supplier.Text & sender.Text
                Case Else
                    strFokus = ""
            End Select

        Catch ex As Exception
            logg("Error btnBatch_Click, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a space to the focused batch field, using the same strFokus routing as the character
    ''' keys.
    ''' </summary>
    Private Sub btnBatch_space_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBatch_space.Click
        Select Case strFokus
            Case "Batch no"
                txtBatch_batch_no.Text = txtBatch_batch_no.Text & " "
            Case "Batch qty"
                txtBatch_batch_qty.Text = txtBatch_batch_qty.Text & " "
            Case "Batch supplier"
                txtBatch_batch_supplier.Text = txtBatch_batch_supplier.Text & " "
            Case Else
                strFokus = ""
        End Select
    End Sub

    ''' <summary>
    ''' Removes the last character from the focused batch field. For example, "AB12" becomes "AB1".
    ''' An empty field is left unchanged because of the length check.
    ''' </summary>
    Private Sub btnBatch_backspace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBatch_backspace.Click
        Dim strKB As String
        Dim intKB_len As Integer

        Select Case strFokus
            Case "Batch no"
                strKB = txtBatch_batch_no.Text
                intKB_len = Len(strKB)
                If intKB_len >= 1 Then txtBatch_batch_no.Text = Mid$(strKB, 1, intKB_len - 1)
            Case "Batch qty"
                strKB = txtBatch_batch_qty.Text
                intKB_len = Len(strKB)
                If intKB_len >= 1 Then txtBatch_batch_qty.Text = Mid$(strKB, 1, intKB_len - 1)
            Case "Batch supplier"
                strKB = txtBatch_batch_supplier.Text
                intKB_len = Len(strKB)
                If intKB_len >= 1 Then txtBatch_batch_supplier.Text = Mid$(strKB, 1, intKB_len - 1)
            Case Else
                strFokus = ""
        End Select
    End Sub

#End Region

#End Region

End Class
