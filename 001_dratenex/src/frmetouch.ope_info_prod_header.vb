' Part of the eTouch form: it refreshes the production header panels, restarts the application
' when memory stays high, opens several dialogs from the other-menu, shows operation texts and
' toggles the 14 stop-reason history rows. The header refresh runs from
' tmrUpdate_prod_header_info, which starts bgwGet_ope_info and bgwGet_prod_header_1_info. The OPE
' worker fills the shared dblOPE_info array on a background thread, and its completed handler
' copies that array into labels. The prod header 1 worker has an empty DoWork, so its completed
' handler fetches and binds the data itself on the UI thread. Most handlers share form-level
' state: objws (renewed through webservicelocal_proxy when BolProxy is set), the card number
' arrays, the selection indexes and tlFensavo for translated texts.
Imports System.Data.SqlClient
Imports dratenex.dorvario
Imports dotnetCHARTING.WinForms.Exporting
Imports OpcLabs.EasyOpc.DataAccess.OperationModel
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Globalization.CultureInfo
Imports System.Threading.Thread
Imports System.Windows.Forms.ComboBox
Imports System.Windows.Forms.PrintDialog
Imports System.Windows.Forms.HtmlWindowCollection
Imports Advantech.Adam
Imports DevExpress.DataAccess.ObjectBinding
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports DevExpress.Charts.Model
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraRichEdit.Model
Imports dratenex.frmCombined_order_declarations
Imports System.Data.Common
Imports DevExpress.XtraNavBar
Imports dratenex.modShared
Imports Bugsnag

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Restarts the application only when three things hold together: this reading and the previous
    ''' one are both above 400,000,000 bytes, the application has been up for more than 2 hours, and
    ''' tabpOrder is the selected tab. lngPrev_memory_used is updated on both branches, so each tick
    ''' compares itself with the tick before it. For example, readings of 450,000,000 and then
    ''' 420,000,000 after 3 hours on tabpOrder restart the application. If the earlier reading was
    ''' 390,000,000, this tick does not restart, but the next tick can.
    ''' </summary>
    Private Sub tmrRestart_check_Tick(sender As Object, e As System.EventArgs) Handles tmrRestart_check.Tick
        ' PrivateMemorySize64 is in bytes. It is held as Object, so the comparisons and divisions
        ' below work on the boxed value.
        Dim m As Object = System.Diagnostics.Process.GetCurrentProcess.PrivateMemorySize64
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            intShift.ToString()
            ' And (not AndAlso) evaluates every operand, so SelectedTab.Name is read even when
            ' memory is low. If reading it throws, the Catch logs the error and no restart
            ' happens.
            If m > 400000000 And lngPrev_memory_used > 400000000 And
                DateDiff(DateInterval.Hour, dtStartup_time_application, Now) > 2 And
                tabeTouch.SelectedTab.Name = "tabpOrder" Then
                lngPrev_memory_used = m
                ' Dividing by 1048576 turns bytes into MB, rounded to two decimals, e.g.
                ' 450,000,000 bytes logs as 429.15.
                Mem_logg("eTouch running machine : [" & strMachine_id & "]" & ", restartconditions met : Memory used : " & Math.Round(m / 1048576, 2).ToString & ", datediff from startup : " & DateDiff(DateInterval.Hour, dtStartup_time_application, Now).ToString & " hours, selected tabpage : " & tabeTouch.SelectedTab.Name)
                ' Application.Restart closes this instance and starts a new one. Because of the
                ' tab condition, this happens only while the order tab is showing.
                Application.Restart()
            Else
                lngPrev_memory_used = m
                ' 381.4697265625 is 400,000,000 / 1048576, the byte threshold written in MB. The
                ' memory shown is the current reading, because lngPrev_memory_used was just set to
                ' m.
                Mem_logg("--- Restartconditions not met (2 consecutive readings above 500MB), memory used : " & Math.Round(lngPrev_memory_used / 1048576, 2).ToString & " MB, threshold : " & Math.Round(381.4697265625, 2).ToString & " MB, datediff from startup : " & DateDiff(DateInterval.Hour, dtStartup_time_application, Now).ToString & " hours, selected tabpage : " & tabeTouch.SelectedTab.Name)
            End If
        Catch ex As Exception
            ' Any exception ends the check for this tick without a restart. The next tick
            ' evaluates the conditions again.
            logg("Errors occurred trying to restart application due to too extreme memory usage, message : " & ex.Message,,, "")
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the start-by-parts tab. The button caption is set from translation 1489 and the
    ''' tab's controls are reset first, so the tab is ready before it is shown.
    ''' </summary>
    Private Sub btnStart_order_by_op_id_Click(sender As Object, e As EventArgs) Handles btnStart_order_by_op_id.Click
        '' Rename button and empty combobox
        btnStart_order_by_parts_get_part.Text = tlFensavo.Tl(1489)      ' Search part

        empty_start_order_by_parts_controls()

        '' Set selected tab
        tabeTouch.SelectTab(tabpStart_order_by_parts)
    End Sub

    ''' <summary>
    ''' Hands out the same Translate instance this form uses, so callers get the same language
    ''' texts.
    ''' </summary>
    Public Function get_eTouch_translation() As Translate
        Return tlFensavo
    End Function

    ''' <summary>
    ''' Creates a new frmSF34 on every click and passes it the translation object and the company id
    ''' and key through show_form.
    ''' </summary>
    Private Sub other_menu_SF33_outcome_Click(sender As Object, e As EventArgs) Handles other_menu_SF34_outcome.Click
        Dim frmSF34 As New frmSF34
        frmSF34.show_form(tlFensavo, StrCompany_id, StrCompany_key)
    End Sub

    Private Sub my_day_sep_Click(sender As Object, e As EventArgs) Handles my_day_sep.Click

    End Sub

    ''' <summary>
    ''' Does nothing until bolApp_started is set. The two special-function checks are independent,
    ''' so both workers can be started on the same tick. The timer is switched off while a worker is
    ''' being started and switched back on afterwards.
    ''' </summary>
    Private Sub tmrUpdate_prod_header_info_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_prod_header_info.Tick
        If bolApp_started Then
            '' Which form should be updated?
            Try
                If special_function35_status = "active" Then     ' Operation ongoing
                    tmrUpdate_prod_header_info.Enabled = False

                    ' RunWorkerAsync throws InvalidOperationException on a BackgroundWorker that
                    ' is still busy. A slow service call therefore just skips this tick instead of
                    ' stacking up requests.
                    If Not bgwGet_ope_info.IsBusy Then
                        bgwGet_ope_info.RunWorkerAsync()
                    End If

                    tmrUpdate_prod_header_info.Enabled = True
                End If

                If special_function41_status = "active" Then     ' Prod header 1
                    tmrUpdate_prod_header_info.Enabled = False
                    If Not bgwGet_prod_header_1_info.IsBusy Then
                        bgwGet_prod_header_1_info.RunWorkerAsync()
                    End If
                    tmrUpdate_prod_header_info.Enabled = True
                End If
            Catch ex As Exception
                logg("Errors occurred in tmrUpdate_ope_info_Tick, message : " & ex.Message,,, "")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Runs on a background thread. The result is written to the shared dblOPE_info, which the
    ''' completed handler reads on the UI thread. If the service call throws, only a log entry is
    ''' written and dblOPE_info keeps whatever it held before.
    ''' </summary>
    Private Sub bgwGet_ope_info_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_ope_info.DoWork
        If bolbgwLogging Then
            logg("***bgwGet_ope_info_DoWork, doWork, start")
        End If
        Dim dsTemp As New DataSet
        If BolProxy Then
            ' objws is a form-level field, so replacing it here also replaces the instance that
            ' UI-thread code uses.
            objws = webservicelocal_proxy()
        End If
        Try

            ' The returned array is read by index 0 to 5 in bgwGet_ope_info_RunWorkerCompleted, so
            ' the six positions must stay in that order.
            dblOPE_info = objws.fensavo_get_OPE_info(
                StrCompany_id,
                StrCompany_key,
                strMachine_id)

        Catch ex As Exception
            logg("errors occurred in bgwGet_ope_info_DoWork, message : " & ex.Message,,, "")
        End Try

        If bolbgwLogging Then
            logg("***bgwGet_ope_info_DoWork, doWork, done")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork finishes. The stop-reason label is copied outside the
    ''' Try, so an error there is not logged by this handler. If dblOPE_info is Nothing or has fewer
    ''' than six elements, the exception is logged and any labels already set keep their new values.
    ''' </summary>
    Private Sub bgwGet_ope_info_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_ope_info.RunWorkerCompleted
        lblOPE_last_stop_reason.Text = last_stop_reason.Text        '' Always equal to forms in eTouch

        Try
            ' Only element 0 is checked for the -99999 error marker. When it matches, all six
            ' labels show "error" instead of numbers.
            If dblOPE_info(0) <> -99999 Then
                lblOPE_this_shift.Text = dblOPE_info(0)
                lblOPE_previous_shift.Text = dblOPE_info(1)
                lblOPE_this_day.Text = dblOPE_info(2)
                lblOPE_yesterday.Text = dblOPE_info(3)
                lblOPE_this_week.Text = dblOPE_info(4)
                lblOPE_previous_week.Text = dblOPE_info(5)
            Else
                '' There has been an error
                lblOPE_this_shift.Text = "error"
                lblOPE_previous_shift.Text = "error"
                lblOPE_this_day.Text = "error"
                lblOPE_yesterday.Text = "error"
                lblOPE_this_week.Text = "error"
                lblOPE_previous_week.Text = "error"
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwGet_ope_info_RunWorkerCompleted, message : " & ex.Message,,, "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the card number at index when index is within the array's upper bound, and Nothing
    ''' when it is past the end. It returns "" when UBound or the lookup throws, for example when
    ''' the array is Nothing or the index is negative. Callers can therefore get a value, Nothing or
    ''' "". Example: with an upper bound of 3, index 5 returns Nothing.
    ''' </summary>
    Public Function get_r_prev_op_card_no(index As Integer) As String
        Try
            If UBound(r_prev_op_card_no, 1) >= index Then
                Return r_prev_op_card_no(index)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            logg("Errors occurred in get_r_prev_op_card_no, message : " & ex.Message,,, "")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Works only when SF37 is active and r_prev_op_card_no exists. Element 1 is the previous card,
    ''' and element 1 of r_cardno is the current card. If the array has no element 1, the user gets
    ''' a message. If element 1 is "0", nothing happens.
    ''' </summary>
    Private Sub other_menu_scrap_to_previous_Click(sender As Object, e As EventArgs) Handles other_menu_scrap_to_previous.Click
        Dim org_selected_running As Integer = selected_running

        '' These steps are only valid from operation level
        If special_function37_status = "active" And Not IsNothing(r_prev_op_card_no) Then
            If UBound(r_prev_op_card_no, 1) > 0 Then
                If Not r_prev_op_card_no(1) = "0" Then
                    Dim oFrm As New frmSF37Scrap_to_previous_op

                    ' All values are set on the default form instance frmSF37Scrap_to_previous_op,
                    ' which is the one ShowDialog opens. They must be assigned before ShowDialog.
                    frmSF37Scrap_to_previous_op.company_key = StrCompany_key
                    frmSF37Scrap_to_previous_op.company_id = StrCompany_id
                    frmSF37Scrap_to_previous_op.current_card_no = r_cardno(1)
                    frmSF37Scrap_to_previous_op.previous_card_no = r_prev_op_card_no(1)
                    frmSF37Scrap_to_previous_op.translation = tlFensavo
                    frmSF37Scrap_to_previous_op.machine_id = strMachine_id
                    frmSF37Scrap_to_previous_op.scrap_reason_category = strMachine_scrap_reason_category
                    frmSF37Scrap_to_previous_op.ShowDialog()

                    ' ShowDialog blocks until the dialog closes. selected_running is then put back
                    ' to the value captured on entry, undoing any change made while the dialog was
                    ' open.
                    selected_running = org_selected_running
                End If
            Else
                MsgBox("Föregående operation kunde inte hittas.", MsgBoxStyle.Information, "Fensavo - eTouch")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks a bold sans-serif size by text length. With SF36 active, text over 10 characters gets
    ''' 10 pt and shorter text 14 pt. Otherwise the sizes are 16 and 18 pt. Example: "M12" with SF36
    ''' inactive gets 18 pt, and a 14-character text with SF36 active gets 10 pt. The text is
    ''' assigned after the font in both branches.
    ''' </summary>
    Public Sub set_machine_info_upper_left(strInfo As String)
        Try
            Dim curFontFamily As FontFamily = FontFamily.GenericSansSerif
            Dim curFont As Font
            If special_function36_status = "active" Then    ' Commanded machine number
                '' Same text changing rules as for prod_header
                If Len(strInfo) > 10 Then
                    curFont = New Font(curFontFamily, 10, FontStyle.Bold)
                Else
                    curFont = New Font(curFontFamily, 14, FontStyle.Bold)
                End If
                lblMachineTopLeft.Text = strInfo
            Else
                If Len(strInfo) > 10 Then
                    curFont = New Font(curFontFamily, 16, FontStyle.Bold)
                Else
                    curFont = New Font(curFontFamily, 18, FontStyle.Bold)
                End If
            End If

            lblMachineTopLeft.Font = curFont
            lblMachineTopLeft.Text = strInfo

        Catch ex As Exception
            logg("errors occurred in set_machine_info_upper_left, message : " & ex.Message,,, "")
        End Try
        ' Runs after the Try, so pending window messages are processed and the label repaints at
        ' once, even when an error was logged.
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Opens cavity maintenance for this machine, using the last selected card and work order and
    ''' r_cardno(1). compid is simply the machine id. If r_cardno is Nothing or empty, the exception
    ''' is logged and the form is not shown.
    ''' </summary>
    Private Sub other_menu_manage_cavities_Click(sender As Object, e As EventArgs) Handles other_menu_manage_cavities.Click
        Dim oFrm As New frmCavities_maintenance
        Dim compid As String = ""
        Try
            compid = strMachine_id
            oFrm.prpMachine_id = strMachine_id
            oFrm.prpCard_no = strLast_card_no_selected
            oFrm.prpwork_order_no = strLast_wo_selected
            oFrm.show_frmCavities_maintenance(compid, "eTouch", strMachine_id, r_cardno(1))

        Catch ex As Exception
            logg("Errors occurred in other_menu_manage_cavities_Click, message : " & ex.Message,,, "")
        End Try
    End Sub

    Private Sub tabpSettings_Click(sender As Object, e As EventArgs) Handles tabpSettings.Click

    End Sub

    Private Sub tabpStatistics_order_Click(sender As Object, e As EventArgs) Handles tabpStatistics_order.Click

    End Sub

    ''' <summary>
    ''' This DoWork is empty, so the worker completes at once. All loading for prod header 1 happens
    ''' in the completed handler on the UI thread.
    ''' </summary>
    Private Sub bgwGet_prod_header_1_info_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_prod_header_1_info.DoWork

    End Sub

    ''' <summary>
    ''' Checks SF41 again because the status may have changed since the worker started. The service
    ''' call is synchronous, so the UI waits for it. The grid must get at least six columns; with
    ''' fewer, setting the widths throws after the binding and the error is logged.
    ''' </summary>
    Private Sub bgwGet_prod_header_1_info_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_prod_header_1_info.RunWorkerCompleted
        If bolbgwLogging Then
            logg("*** Entered bgwGet_prod_header_1_info_RunWorkerCompleted")
        End If
        Try
            If special_function41_status = "active" Then
                Dim ds As New DataSet
                If Not IsNothing(dgv_prod_header_1.DataSource) Then
                    ' The old binding is dropped first, so if the service call below throws, the
                    ' grid stays empty rather than showing stale rows.
                    dgv_prod_header_1.DataSource = Nothing
                End If
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                ds = objws.fensavo_get_SF41_info(StrCompany_id, StrCompany_key, strMachine_id)
                dgv_prod_header_1.DataSource = ds.Tables(0)
                dgv_prod_header_1.ColumnHeadersVisible = False
                '' Set column width
                dgv_prod_header_1.Columns(0).Width = CInt(dgv_prod_header_1.Width / 6)
                dgv_prod_header_1.Columns(1).Width = CInt(dgv_prod_header_1.Width / 6)
                dgv_prod_header_1.Columns(2).Width = CInt(dgv_prod_header_1.Width / 6)
                dgv_prod_header_1.Columns(3).Width = CInt(dgv_prod_header_1.Width / 6)
                dgv_prod_header_1.Columns(4).Width = CInt(dgv_prod_header_1.Width / 6)
                dgv_prod_header_1.Columns(5).Width = CInt(dgv_prod_header_1.Width / 6)
                dgv_prod_header_1.RowHeadersVisible = False

                ' Removes the default highlight on the first cell so no row looks selected.
                dgv_prod_header_1.ClearSelection()
                lblProd_header_1_stop_reason.Text = last_stop_reason.Text        '' Always equal to forms in eTouch
                dgv_prod_header_1.Refresh()
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwGet_prod_header_1_info_RunWorkerCompleted, message : " & ex.Message,,, "")
        End Try
        If bolbgwLogging Then
            logg("*** Exited bgwGet_prod_header_1_info_RunWorkerCompleted")
        End If

    End Sub
    Private Sub dgv_prod_header_1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_prod_header_1.CellContentClick

    End Sub

    ''' <summary>
    ''' Cached fonts for the CellPainting handler. fntProd_header_base records which cell-style font
    ''' the bold and regular copies were built from.
    ''' </summary>
    Private fntProd_header_base As Font
    Private fntProd_header_bold As Font
    Private fntProd_header_regular As Font

    ''' <summary>
    ''' Row 0 is painted bold and all other rows regular. The two derived fonts are rebuilt only
    ''' when the cell style font no longer equals the cached base, and the old copies are disposed
    ''' first. This keeps a new Font from being created on every cell paint. The base font is not
    ''' disposed because it belongs to the cell style.
    ''' </summary>
    Private Sub dgv_prod_header_1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles dgv_prod_header_1.CellPainting
        If fntProd_header_base Is Nothing OrElse Not e.CellStyle.Font.Equals(fntProd_header_base) Then
            If Not fntProd_header_bold Is Nothing Then fntProd_header_bold.Dispose()
            If Not fntProd_header_regular Is Nothing Then fntProd_header_regular.Dispose()
            fntProd_header_base = e.CellStyle.Font
            fntProd_header_bold = New Font(e.CellStyle.Font, FontStyle.Bold)
            fntProd_header_regular = New Font(e.CellStyle.Font, FontStyle.Regular)
        End If
        ' Column headers are hidden and header cells have RowIndex -1, so row 0 is the first data
        ' row of the SF41 table.
        If e.RowIndex = 0 Then
            e.CellStyle.Font = fntProd_header_bold
        Else
            e.CellStyle.Font = fntProd_header_regular
        End If
    End Sub

    Private Sub dgv_prod_header_1_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles dgv_prod_header_1.ColumnWidthChanged

    End Sub
    Private Sub dgv_prod_header_1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles dgv_prod_header_1.RowPostPaint

    End Sub


    Private Sub dep_ov_panel1_Paint(sender As Object, e As PaintEventArgs) Handles dep_ov_panel1.Paint

    End Sub

    ''' <summary>
    ''' Picks a card number and asks the service for that card's operation text. A running order
    ''' takes precedence over a planned one. If neither is selected, the user is told and the method
    ''' exits before any request is made. The text comes from the "res" column of the first row.
    ''' Non-empty text is shown as HTML when SF298 is active and in a MsgBox otherwise. Empty text
    ''' gives the "no text" message.
    ''' </summary>
    Private Sub other_menu_show_operation_text_Click(sender As Object, e As EventArgs) Handles other_menu_show_operation_text.Click
        Dim strRes As String = ""
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If
        Try
            If IsNothing(selected_running) Then
                selected_running = 0
            End If
            If IsNothing(selected_planned + first_planned_order - 1) Then
                selected_planned = 0
            End If

            Dim jsonSendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_operation_texts)
            Dim jsonResult As New FensavoReturnData
            Dim ds As New DataSet
            jsonSendData.AddValue("erp_system", strErp_system_used)
            logg("other_menu_show_operation_text: erp_system " & strErp_system_used)
            ' Planned indexes are shifted by first_planned_order - 1. Example: selected_planned 2
            ' with first_planned_order 5 reads p_cardno(6).
            If selected_running <> 0 Then
                '' Check is any operations are selected 
                If Not IsNothing(r_cardno(selected_running)) Then
                    jsonSendData.AddValue("card_no", r_cardno(selected_running))
                    logg("other_menu_show_operation_text: running card_no " & r_cardno(selected_running))
                End If
            ElseIf selected_planned <> 0 Then
                If Not IsNothing(p_cardno(selected_planned + first_planned_order - 1)) Then
                    jsonSendData.AddValue("card_no", p_cardno(selected_planned + first_planned_order - 1))
                    logg("other_menu_show_operation_text: planned card_no " & p_cardno(selected_planned + first_planned_order - 1))
                End If
            Else
                MsgBox(tlFensavo.Tl(3700) & vbNewLine & "(" & tlFensavo.Tl(3701) & ")", MsgBoxStyle.Information, "Fensavo - eTouch")
                Exit Sub
            End If
            ds = jsonSendData.Execute().GetReturnValue()
            ' The first row's res column is read only when ds_is_valid accepts the dataset.
            ' Otherwise the text counts as empty and the "no text" message follows.
            If ds_is_valid(ds) Then
                strRes = ds.Tables(0).Rows(0).Item("res")
            Else
                strRes = ""
            End If
            If Not strRes = "" Then
                If special_function298_status = "active" Then
                    show_HTML_msgbox(strRes, Me.Size)
                Else
                    MsgBox(IIf(IsNothing(strRes), "", strRes), MsgBoxStyle.OkOnly, "Fensavo - eTouch")
                End If

                Exit Sub
            End If
            MsgBox("Vald tillverkningsorder har ingen text kopplad till sig.", MsgBoxStyle.Information, Nothing)
        Catch ex As Exception
            logg("Errors occurred in other_menu_show_operation_text, message : " & ex.Message & vbNewLine & "Stacktrace : " & ex.StackTrace & vbNewLine &
                    "Selected_running = " & selected_running & ", selected_planned - 1 = " & selected_planned - 1 & ", first_planned_order = " & first_planned_order & ", ubound(p_card_no) : " & UBound(p_cardno, 1).ToString,,, "")
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all 14 history rows: their start, stop, time, reason and machine labels
    ''' and their panels. The row number comes from the end of the sender's name. Each handled
    ''' control name ends in 1 to 14, so exactly one Case matches. The row maps to data index
    ''' selected_index - 1 + intShow_first_stop_history. Example: row 3 with
    ''' intShow_first_stop_history 10 gives index 12.
    ''' </summary>
    Private Sub lblStop_reason_hst_click(sender As System.Object, e As System.EventArgs) Handles lblStop_reason_hst_start1.Click,
        lblStop_reason_hst_stopp1.Click, lblStop_reason_hst_time1.Click,
        lblStop_reason_hst_stop_reason1.Click, pnlStop_reason1.Click,
    lblStop_reason_hst_start2.Click,
        lblStop_reason_hst_stopp2.Click, lblStop_reason_hst_time2.Click,
        lblStop_reason_hst_stop_reason2.Click, pnlStop_reason2.Click,
    lblStop_reason_hst_start3.Click,
        lblStop_reason_hst_stopp3.Click, lblStop_reason_hst_time3.Click,
        lblStop_reason_hst_stop_reason3.Click, pnlStop_reason3.Click,
    lblStop_reason_hst_start4.Click,
        lblStop_reason_hst_stopp4.Click, lblStop_reason_hst_time4.Click,
        lblStop_reason_hst_stop_reason4.Click, pnlStop_reason4.Click,
    lblStop_reason_hst_start5.Click,
        lblStop_reason_hst_stopp5.Click, lblStop_reason_hst_time5.Click,
        lblStop_reason_hst_stop_reason5.Click, pnlStop_reason5.Click,
    lblStop_reason_hst_start6.Click,
        lblStop_reason_hst_stopp6.Click, lblStop_reason_hst_time6.Click,
        lblStop_reason_hst_stop_reason6.Click, pnlStop_reason6.Click,
    lblStop_reason_hst_start7.Click,
        lblStop_reason_hst_stopp7.Click, lblStop_reason_hst_time7.Click,
        lblStop_reason_hst_stop_reason7.Click, pnlStop_reason7.Click,
    lblStop_reason_hst_start8.Click,
        lblStop_reason_hst_stopp8.Click, lblStop_reason_hst_time8.Click,
        lblStop_reason_hst_stop_reason8.Click, pnlStop_reason8.Click,
    lblStop_reason_hst_start9.Click,
        lblStop_reason_hst_stopp9.Click, lblStop_reason_hst_time9.Click,
        lblStop_reason_hst_stop_reason9.Click, pnlStop_reason9.Click,
    lblStop_reason_hst_start10.Click,
        lblStop_reason_hst_stopp10.Click, lblStop_reason_hst_time10.Click,
        lblStop_reason_hst_stop_reason10.Click, pnlStop_reason10.Click,
    lblStop_reason_hst_start11.Click,
        lblStop_reason_hst_stopp11.Click, lblStop_reason_hst_time11.Click,
        lblStop_reason_hst_stop_reason11.Click, pnlStop_reason11.Click,
    lblStop_reason_hst_start12.Click,
        lblStop_reason_hst_stopp12.Click, lblStop_reason_hst_time12.Click,
        lblStop_reason_hst_stop_reason12.Click, pnlStop_reason12.Click,
    lblStop_reason_hst_start13.Click,
        lblStop_reason_hst_stopp13.Click, lblStop_reason_hst_time13.Click,
        lblStop_reason_hst_stop_reason13.Click, pnlStop_reason13.Click,
    lblStop_reason_hst_start14.Click,
        lblStop_reason_hst_stopp14.Click, lblStop_reason_hst_time14.Click,
        lblStop_reason_hst_stop_reason14.Click, pnlStop_reason14.Click,
        lblStop_reason_hst_machine1.Click, lblStop_reason_hst_machine2.Click, lblStop_reason_hst_machine3.Click,
        lblStop_reason_hst_machine4.Click, lblStop_reason_hst_machine5.Click, lblStop_reason_hst_machine6.Click,
        lblStop_reason_hst_machine7.Click, lblStop_reason_hst_machine8.Click, lblStop_reason_hst_machine9.Click,
        lblStop_reason_hst_machine10.Click, lblStop_reason_hst_machine11.Click, lblStop_reason_hst_machine12.Click,
        lblStop_reason_hst_machine13.Click, lblStop_reason_hst_machine14.Click
        ' Any click on a history row cancels an ongoing stop edit.
        bolEdit_ongoing_stop = False

        Dim selected_label As Integer             ' 1-14
        Dim selected_machine As String
        Dim selected_index As Integer
        Try
            ' Names ending in two digits give 10 to 14, e.g. "pnlStop_reason12" gives 12.
            ' Otherwise the last character is used, e.g. "lblStop_reason_hst_time3" ends in "e3",
            ' which is not numeric, so "3" is taken. sender.name is resolved at run time.
            If IsNumeric(Microsoft.VisualBasic.Right(sender.name, 2)) Then
                selected_label = Microsoft.VisualBasic.Right(sender.name, 2)
            Else
                selected_label = Microsoft.VisualBasic.Right(sender.name, 1)
            End If

            ' Only the clicked row's panel color changes here. intSelected_stop_reason_history is
            ' overwritten with that row, or with 0 when the row is unmarked.
            Select Case selected_label
                Case 1
                    ' WhiteSmoke means unmarked. Any other color counts as marked, so a click on
                    ' it turns the panel back to WhiteSmoke and clears the selection.
                    If pnlStop_reason1.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason1.BackColor = Color.Green
                        intSelected_stop_reason_history = 1
                    Else
                        pnlStop_reason1.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine1.Text
                    selected_index = 1
                Case 2
                    If pnlStop_reason2.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason2.BackColor = Color.Green
                        intSelected_stop_reason_history = 2
                    Else
                        pnlStop_reason2.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine2.Text
                    selected_index = 2
                Case 3
                    If pnlStop_reason3.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason3.BackColor = Color.Green
                        intSelected_stop_reason_history = 3
                    Else
                        pnlStop_reason3.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine3.Text
                    selected_index = 3
                Case 4
                    If pnlStop_reason4.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason4.BackColor = Color.Green
                        intSelected_stop_reason_history = 4
                    Else
                        pnlStop_reason4.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine4.Text
                    selected_index = 4
                Case 5
                    If pnlStop_reason5.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason5.BackColor = Color.Green
                        intSelected_stop_reason_history = 5
                    Else
                        pnlStop_reason5.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine5.Text
                    selected_index = 5
                Case 6
                    If pnlStop_reason6.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason6.BackColor = Color.Green
                        intSelected_stop_reason_history = 6
                    Else
                        pnlStop_reason6.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine6.Text
                    selected_index = 6
                Case 7
                    If pnlStop_reason7.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason7.BackColor = Color.Green
                        intSelected_stop_reason_history = 7
                    Else
                        pnlStop_reason7.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine7.Text
                    selected_index = 7
                Case 8
                    If pnlStop_reason8.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason8.BackColor = Color.Green
                        intSelected_stop_reason_history = 8
                    Else
                        pnlStop_reason8.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine8.Text
                    selected_index = 8
                Case 9
                    If pnlStop_reason9.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason9.BackColor = Color.Green
                        intSelected_stop_reason_history = 9
                    Else
                        pnlStop_reason9.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine9.Text
                    selected_index = 9
                Case 10
                    If pnlStop_reason10.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason10.BackColor = Color.Green
                        intSelected_stop_reason_history = 10
                    Else
                        pnlStop_reason10.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine10.Text
                    selected_index = 10
                Case 11
                    If pnlStop_reason11.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason11.BackColor = Color.Green
                        intSelected_stop_reason_history = 11
                    Else
                        pnlStop_reason11.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine11.Text
                    selected_index = 11
                Case 12
                    If pnlStop_reason12.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason12.BackColor = Color.Green
                        intSelected_stop_reason_history = 12
                    Else
                        pnlStop_reason12.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine12.Text
                    selected_index = 12
                Case 13
                    If pnlStop_reason13.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason13.BackColor = Color.Green
                        intSelected_stop_reason_history = 13
                    Else
                        pnlStop_reason13.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine13.Text
                    selected_index = 13
                Case 14
                    If pnlStop_reason14.BackColor = Color.WhiteSmoke Then
                        pnlStop_reason14.BackColor = Color.Green
                        intSelected_stop_reason_history = 14
                    Else
                        pnlStop_reason14.BackColor = Color.WhiteSmoke
                        intSelected_stop_reason_history = 0
                    End If
                    selected_machine = lblStop_reason_hst_machine14.Text
                    selected_index = 14
            End Select
            ' The stop code is looked up with the same offset as the row, so the visible row
            ' matches the scrolled history data. The backgrounds are repainted from the dataset
            ' only after the mark has been updated.
            mark_unmark_stopreason(selected_machine, stop_reason_stop_code(selected_index - 1 + intShow_first_stop_history), selected_index - 1 + intShow_first_stop_history)     '' update info in pnlStop_reason
            paint_panel_background_from_ds()
        Catch ex As Exception
            logg("Errors ocurred in lblStop_reason_hst_machine1, message : " & ex.Message,,, "")
        End Try
    End Sub


End Class
