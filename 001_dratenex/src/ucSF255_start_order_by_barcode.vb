' Scanned card numbers are queued in a grid and a work order is started for each one through a web
' service, one card at a time in the background. A card comes from the text box or from keys typed
' on the control. It is accepted only if it exists in the planned-orders dataset and is not
' already queued. It is then added to dtTable with the Tl(3271) status. Once per second
' tmrCheck_status takes the first row with that status and hands it to bgwStart_wo. Its completion
' handler then sets the row to Tl(3272) or Tl(5743). A second one-second timer enables OK only
' while every queued row carries Tl(3272); bolStart_in_progress and objLock keep these steps from
' overlapping.
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.OpcUaTypes
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports dratenex.dorvario
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucSF255_start_order_by_barcode

    ''' <summary>
    ''' Pairs the outcome of one start call with the queued row it was made for, so the completion
    ''' handler can find the row again by card_no.
    ''' </summary>
    Private Class owo_start
        Public bolRes As Boolean
        Public dtRow As DataRow
    End Class

#Region " SF255_code_scanned "
    Public Delegate Sub evtSF255_code_scannedEventHandler(ByVal strScanned_code As String)
    Public Event evtSF255_code_scanned As evtSF255_code_scannedEventHandler
#End Region

#Region " private members "
    ''' <summary>
    ''' Drives the queue: each tick starts at most one order and refreshes the focus indicator and
    ''' the grid binding.
    ''' </summary>
    Private WithEvents tmrCheck_status As New System.Windows.Forms.Timer
    Private WithEvents tmrOk_button_enabled As New System.Windows.Forms.Timer
    Private bolOk_button_enabled As Boolean = False
    ''' <summary>
    ''' Held by both background workers, so the OK-button check waits while an order start is
    ''' running.
    ''' </summary>
    Private objLock As New Object
#End Region

#Region " public members "
    Private myHWnd As Long
    Private objActiveWindow = New Object
    Private lngParent_handle As Long
    ''' <summary>
    ''' Set by txtInput focus events; together with bolParent_form_in_focus it decides which
    ''' scan-status picture is shown.
    ''' </summary>
    Public bolScan_status As Boolean = False
    Public bolParent_form_in_focus As Boolean = False
#End Region

#Region " private members "
    Private Declare Function GetActiveWindow Lib "user32" () As IntPtr
    Private strScanned_code As String = ""
    Private bolStart_in_progress As Boolean = False
    Private dtTable As New DataTable
    Private bolOk_to_start_orders As Boolean = False
    ''' <summary>
    ''' Must be filled through set_planned_orders_dataset before scanning; with the empty default
    ''' DataSet, Tables(0) throws, and verify_card_no then returns False from its Catch.
    ''' </summary>
    Private dsPlanned_orders As New DataSet
#End Region

#Region " set_planned_orders_dataset() "
    Public Sub set_planned_orders_dataset(ds As DataSet)
        Me.dsPlanned_orders = ds
    End Sub
#End Region

#Region " translate_form "
    Private Sub translate_form()
        Try
            btnCancel.Text = tlFensavo.Tl(484)
            btnOK.Text = tlFensavo.Tl(644)
            btnRetry_failed_orders.Text = tlFensavo.Tl(6041)

            lblOrders_started.Text = tlFensavo.Tl(1171) + ":"
            lblOrders_failed.Text = tlFensavo.Tl(6040) + ":"

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " new_scanned_card_no() "
    ''' <summary>
    ''' Entry point for card numbers received from outside the control; only valid, not yet queued
    ''' cards are added.
    ''' </summary>
    Public Sub new_scanned_card_no(strCommand As String)
        Try
            If Me.verify_card_no(strCommand) Then

                add_card_to_queue(strCommand)

            End If
        Catch ex As Exception
            logg("new_scanned_card_no : message : " + ex.Message)
        End Try
    End Sub
#End Region

#Region " ucSF255_start_order_by_barcode_KeyDown "
    ''' <summary>
    ''' Enter ends a keyed-in code collected by KeyPress; the buffer is cleared whether or not the
    ''' code was accepted, so a bad scan does not prefix the next one.
    ''' </summary>
    Private Sub ucSF255_start_order_by_barcode_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then

                If verify_card_no(strScanned_code) Then

                    Me.add_card_to_queue(strScanned_code)

                Else

                    show_three_second_message(tlFensavo.Tl(5729), Me.ParentForm)

                End If

                strScanned_code = ""


            End If


        Catch ex As Exception

            logg("Errors occurred in ucSF255_start_order_by_barcode, ucSF255_start_order_by_barcode_KeyDown, message : " & ex.Message)
        End Try
    End Sub
#End Region

#Region " ucSF255_start_order_by_barcode_KeyPress "
    ''' <summary>
    ''' Control characters such as the Enter from a scanner are left out, so only the printable code
    ''' is buffered.
    ''' </summary>
    Private Sub ucSF255_start_order_by_barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            strScanned_code &= e.KeyChar
        End If
    End Sub
#End Region

#Region " set_scan_status "
    ''' <summary>
    ''' Shows exactly one of the two status pictures and repaints only the one made visible.
    ''' </summary>
    Private Sub set_scan_status(ByVal bolStatus As Boolean)
        Try
            If bolStatus Then

                pbScan_status_not_ready.Visible = False
                pbScan_status_ok.Visible = True

                pbScan_status_ok.Refresh()

            Else

                pbScan_status_not_ready.Visible = True
                pbScan_status_ok.Visible = False
                pbScan_status_not_ready.Refresh()

            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " add_card_to_queue() "
    ''' <summary>
    ''' Copies card_no and part_no from the first planned row that matches. The Unique constraint on
    ''' card_no makes a duplicate Add throw; the Catch swallows that, and the counters are then not
    ''' refreshed.
    ''' </summary>
    Private Sub add_card_to_queue(card_no As String)
        Try

            Dim dr_rows() As DataRow = dsPlanned_orders.Tables(0).Select(card_no_filter(card_no))

            If dr_rows.Length > 0 Then

                Dim dr As DataRow = dtTable.NewRow

                dr("card_no") = dr_rows(0).Item("card_no")
                dr("part_no") = dr_rows(0).Item("part_no")
                dr("wo_status") = tlFensavo.Tl(3271)
                dtTable.Rows.Add(dr)

            End If

            Me.UpdateCounters()

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " init() "
    ''' <summary>
    ''' Builds the queue table's schema, then starts both timers. bolOk_to_start_orders is set last,
    ''' so bgwStart_wo_DoWork refuses to start orders until init has run.
    ''' </summary>
    Private Sub init()
        Try

            dtTable.Columns.Add("card_no", Type.GetType("System.String"))
            dtTable.Columns.Add("part_no", Type.GetType("System.String"))
            dtTable.Columns.Add("wo_status", Type.GetType("System.String"))

            dtTable.TableName = "SF255_datasource_table"
            dtTable.Columns("card_no").Unique = True

            dtTable.Columns("card_no").Caption = tlFensavo.Tl(3232)
            dtTable.Columns("wo_status").Caption = tlFensavo.Tl(32)
            dtTable.Columns("part_no").Caption = tlFensavo.Tl(1594)

        Catch ex As Exception

        End Try

        Try

            tmrOk_button_enabled.Interval = 1000
            tmrOk_button_enabled.Enabled = True

            tmrCheck_status.Interval = 1000
            tmrCheck_status.Enabled = True


        Catch ex As Exception

        End Try

        bolOk_to_start_orders = True

    End Sub
#End Region

#Region " verify_card_no "
    ''' <summary>
    ''' Returns True only when the card is non-empty, found in the planned dataset and not yet in
    ''' dtTable. Any exception yields False after logging.
    ''' </summary>
    Private Function verify_card_no(strCard_no As String) As Boolean

        Try

            If strCard_no = "" Then

                Return False

            End If

            logg("ucsf255_start_order_by_barcode : verify_card_no got card_no [" + strCard_no + "], checking if it exists among [" + dsPlanned_orders.Tables(0).Rows.Count.ToString + "] rows.", , "yyyy-MM-dd HH:mm:ss")
            Dim dr_rows() As DataRow = dsPlanned_orders.Tables(0).Select(card_no_filter(strCard_no))
            logg("ucsf255_start_order_by_barcode : verify_card_no got [" + dr_rows.Length.ToString + "] rows as matches in PLANNED dataset, returning [" & IIf(dr_rows.Length = 0, "FALSE", "TRUE") & "] ")

            If dr_rows.Length > 0 Then

                dr_rows = Me.dtTable.Select(card_no_filter(strCard_no))
                logg("ucsf255_start_order_by_barcode : verify_card_no got [" + dr_rows.Length.ToString + "] rows as matches in queued up dataset, returning [" & IIf(dr_rows.Length = 0, "TRUE", "FALSE") & "] ")

                If dr_rows.Length = 0 Then

                    Return True

                Else

                    Return False

                End If

            Else

                Return False

            End If

        Catch ex As Exception

            logg("Errors occurred in ucSF255_start_order_by_barcode, verify_card_no, message : " & ex.Message)

        End Try

        Return False
    End Function

    ''' <summary>
    ''' Builds a DataTable.Select expression, doubling single quotes so the card number stays one
    ''' string literal; for example AB'1 becomes card_no='AB''1'.
    ''' </summary>
    Private Function card_no_filter(strCard_no As String) As String
        Return "card_no='" + strCard_no.Replace("'", "''") + "'"
    End Function
#End Region

#Region " clear_datasource() "
    ''' <summary>
    ''' Removes queued rows only; the columns built in init stay.
    ''' </summary>
    Public Sub clear_datasource()

        Try

            dtTable.Rows.Clear()

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region " tmrCheck_status_Tick "
    Private Sub tmrCheck_status_Tick(sender As Object, e As EventArgs) Handles tmrCheck_status.Tick
        Try

            ' GetActiveWindow gives the active window of this UI thread; it is compared with the
            ' parent handle captured in Load.
            objActiveWindow = GetActiveWindow().ToInt64()

            bolParent_form_in_focus = objActiveWindow = lngParent_handle

            ' Both checks are needed: IsBusy covers the worker run itself, while the flag stays
            ' set until the completion handler has written the row status back.
            If Not bgwStart_wo.IsBusy AndAlso Not bolStart_in_progress Then

                bolStart_in_progress = True

                ' find first row not started

                Dim datarw As DataRow = Nothing

                For Each dr As DataRow In dtTable.Rows

                    ' The comparison ignores case; the first matching row in table order is
                    ' started, so cards are processed in the order they were queued.
                    If UCase(dr("wo_status")) = UCase(tlFensavo.Tl(3271)) Then ' 3271 = 'on queue' in english

                        datarw = dr

                        Exit For

                    End If

                Next

                If datarw IsNot Nothing Then

                    bgwStart_wo.RunWorkerAsync(datarw)

                Else

                    ' Nothing is waiting, so the flag is cleared at once; otherwise the completion
                    ' handler clears it.
                    bolStart_in_progress = False

                End If

            End If

            ' This also moves keyboard focus back to txtInput every second.
            set_scan_status()

            gcStarted_orders.DataSource = dtTable

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " turnOfTimer() "
    ''' <summary>
    ''' Stops both timers when the control is disposed, so no tick touches disposed controls.
    ''' </summary>
    Private Sub turnOfTimer() Handles Me.Disposed
        tmrCheck_status.Enabled = False
        tmrOk_button_enabled.Enabled = False
    End Sub
#End Region

#Region " bgwStart_wo_DoWork "
    ''' <summary>
    ''' Runs on a worker thread with the row passed as the argument; if init has not finished, it
    ''' exits without a result.
    ''' </summary>
    Private Sub bgwStart_wo_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwStart_wo.DoWork

        If Not bolOk_to_start_orders Then

            bolStart_in_progress = False

            Exit Sub

        End If

        Dim bolRes As Boolean = False

        ' The array starts with one slot; after a start it is grown by one, leaving a trailing
        ' Nothing that the completion handler skips. If the row already has Tl(3272), the only
        ' slot stays Nothing and no status changes.
        Dim barrwos(0) As owo_start

        SyncLock objLock
            Try

                Dim dtRow As DataRow = CType(e.Argument, DataRow)

                If UCase(dtRow("wo_status")) <> UCase(tlFensavo.Tl(3272)) Then ' 3272 already started

                    bolRes = start_work_order_by_card_no(dtRow("card_no"))
                    Dim bow As New owo_start
                    bow.bolRes = bolRes
                    bow.dtRow = dtRow
                    barrwos(UBound(barrwos)) = bow

                    ReDim Preserve barrwos(UBound(barrwos) + 1)

                End If

            Catch ex As Exception

                logg("Errors occurred in ucSF255_start_order_by_barcode, bgwStart_wo_DoWork, message : " & ex.Message)

            Finally

                ' Set in Finally so the completion handler gets the array even when the start
                ' threw.
                e.Result = barrwos

            End Try
        End SyncLock

    End Sub
#End Region

#Region " bgwStart_wo_RunWorkerCompleted "
    ''' <summary>
    ''' Runs on the UI thread. Rows are matched by card_no, and a row already at Tl(3272) is never
    ''' overwritten. A True result writes Tl(3272) and a False one writes Tl(5743).
    ''' </summary>
    Private Sub bgwStart_wo_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwStart_wo.RunWorkerCompleted

        If e.Result Is Nothing Then

            bolStart_in_progress = False

            Exit Sub

        End If

        Try

            For Each bos As owo_start In e.Result

                If Not IsNothing(bos) Then

                    For Each dr As DataRow In dtTable.Rows

                        If Not IsNothing(bos.dtRow("card_no")) Then

                            If dr("card_no") = bos.dtRow("card_no") Then

                                If dr("wo_status") <> tlFensavo.Tl(3272) Then

                                    dr("wo_status") = IIf(bos.bolRes, tlFensavo.Tl(3272), tlFensavo.Tl(5743))

                                End If

                            End If

                        End If

                    Next

                End If

            Next


            UpdateCounters()

        Catch ex As Exception

            logg("Errors occurred in ucSF255_start_order_by_barcode - bgwStart_wo_RunWorkerCompleted, message : " & ex.Message)

        Finally

            ' Always released here, so the next tick can start the next queued row even after an
            ' error.
            bolStart_in_progress = False

        End Try
    End Sub
#End Region

#Region " UpdateCounters "
    ''' <summary>
    ''' Counts rows by status, ignoring case; for example 5 rows with 3 at Tl(3272), 1 at Tl(5743)
    ''' and 1 still queued show 3/5 and 1.
    ''' </summary>
    Private Sub UpdateCounters()
        Try

            Dim started As Integer = 0
            Dim failed As Integer = 0

            Dim total As Integer = 0

            For Each dr As DataRow In dtTable.Rows

                If UCase(dr("wo_status")) = UCase(tlFensavo.Tl(3272)) Then

                    started += 1

                ElseIf UCase(dr("wo_status")) = UCase(tlFensavo.Tl(5743)) Then

                    failed += 1

                End If

                total += 1

            Next

            lblOrders_started_value.Text = started.ToString & "/" & total.ToString
            lblOrder_failed_value.Text = failed.ToString

        Catch ex As Exception
            logg("Errors occurred in ucSF255_start_order_by_barcode - UpdateCounters, message : " & ex.Message)
        End Try
    End Sub
#End Region

#Region " start_work_order_by_card_no() "
    ''' <summary>
    ''' Looks up the planned order for the card with a 10 s timeout, then sends it to the start
    ''' service. It returns True only when the reply contains OK; a failed lookup, a non-OK reply or
    ''' an exception all give False.
    ''' </summary>
    Public Function start_work_order_by_card_no(card_no As String) As Boolean

        Dim bolRes As Boolean = False

        ' The timestamp is the current time shifted back by intTime_diff seconds.
        Dim dt_dato_uction_start_order_by_card As String = DateAdd(DateInterval.Second, -intTime_diff, Now).ToString

        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            objws.Timeout = 10000

            Dim ds As DataSet = objws.fensavo_get_planned_work_order_details_3_1(StrCompany_id, StrCompany_key, "", "", "object_planned_work_order_view", "date", "asc", strErp_connection_type, card_no)

            ' The record is one semicolon-separated string whose fields are read by position, so
            ' their order and the empty or zero fillers must be kept.
            Dim out As String = StrCompany_id & ";"

            out &= StrCompany_key & ";"

            out &= strMachine_id & ";"

            out &= dt_dato_uction_start_order_by_card & ";"

            ' Only the first row of the lookup result is used; if the dataset is not valid, no
            ' start call is made.
            If ds_is_valid(ds) Then

                Dim dr As DataRow = ds.Tables(0).Rows(0)
                out &= dr("card_no") & ";"
                out &= dr("work_order_no") & ";"
                out &= strip_control_characters(dr("part_no")) & ";"
                out &= strip_control_characters(dr("part_description")) & ";"
                out &= DoubleToString(dr("planned_op_qty")) & ";"
                out &= DoubleToString(dr("plan_cycle_time")) & ";"

                ' The cavity count is intCavity only when cavity control is on, otherwise a fixed
                ' 1.
                If bolCavity_control Then
                    out &= intCavity.ToString & ";"
                Else
                    out &= "1;"
                End If
                ' Database nulls get defaults: setup time 0, capacity factor 1, operation 10, and
                ' empty revision and tool.
                out &= DoubleToString(IIf(IsDBNull(dr("planned_setup_time")), 0, dr("planned_setup_time"))) & ";"
                Dim fo$ = DoubleToString(IIf(IsDBNull(dr("capacity_factor")), 1, dr("capacity_factor")))
                ' A decimal comma becomes a dot, so 1,5 is sent as 1.5.
                out &= Replace(fo, ",", ".") & ";"
                out &= IIf(IsDBNull(dr("op_number")), 10, dr("op_number")) & ";"
                out &= "0;" ' iCompletely_Produced_Quantity
                out &= IIf(IsDBNull(dr("revision")), "", dr("revision")) & ";"
                out &= "0;" ' iDrawing_No
                out &= "0;" ' iDrawing_position
                out &= "0;" 'iRevision
                out &= IIf(IsDBNull(dr("tool_id")), "", dr("tool_id")) & ";"
                out &= ";" 'sOperation_description
                out &= ";" 'sTool_position
                out &= ";" 'sPallet_no
                out &= ";" 'sShipper
                out &= ";" 'sDealer_code
                out &= "0;" 'iMaster
                out &= "0;" 'iMaterial_status
                ' The company key is masked with *** before the record is logged.
                logg(Replace(out, StrCompany_key, "***"))

                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                ' The lookup uses a 10 s timeout. The start call gets 120 s, and the previous
                ' timeout is saved so it can be put back after the call.
                iObj_ws_timeout = objws.Timeout
                objws.Timeout = 120000
                Try
                    If objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, out, strMachine_id, "fensavo_eTouch", False, "", False, False, False).Contains("OK") Then
                        bolRes = True
                    Else
                        Return False
                    End If
                Finally
                    objws.Timeout = iObj_ws_timeout
                End Try

            End If

        Catch ex As Exception
            logg("error ucSF255_start_order_by_barcode, start_work_order_by_card_no(), " + ex.Message)
        End Try

        Return bolRes

    End Function
#End Region

#Region " txtInput_KeyDown "
    ''' <summary>
    ''' Enter submits the typed or scanned text and empties the box for the next card.
    ''' </summary>
    Private Sub txtInput_KeyDown(sender As Object, e As KeyEventArgs) Handles txtInput.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then

                new_scanned_card_no(txtInput.Text)
                txtInput.Text = ""

            End If

        Catch ex As Exception

            logg("Errors occurred in ucSF255_start_order_by_barcode, message : " & ex.Message)

        End Try
    End Sub
#End Region

#Region " set_scan_status "
    ''' <summary>
    ''' The ready picture appears only while txtInput has focus and the parent form is the active
    ''' window.
    ''' </summary>
    Private Sub set_scan_status()
        Try

            If bolScan_status AndAlso bolParent_form_in_focus Then

                pbScan_status_not_ready.Visible = False
                pbScan_status_ok.Visible = True

            Else

                pbScan_status_not_ready.Visible = True
                pbScan_status_ok.Visible = False

            End If

            ' Refreshing and refocusing here keeps scanner keystrokes going into txtInput.
            Me.Refresh()

            txtInput.Focus()

        Catch ex As Exception

            logg("Errors occurred in ucSF255_start_order_by_barcode, set_scan_status, message : " & ex.Message)

        End Try
    End Sub
#End Region

#Region " txtInput_TextChanged "
    Private Sub txtInput_TextChanged(sender As Object, e As EventArgs) Handles txtInput.TextChanged

    End Sub
#End Region

#Region " btnOK_Click "
    ''' <summary>
    ''' Closes the parent form and then empties the queue rows.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Me.ParentForm.Close()
        dtTable.Clear()

    End Sub
#End Region

#Region " btnCancel_Click "
    ''' <summary>
    ''' Same as OK: closes the parent form and then empties the queue rows.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.ParentForm.Close()
        dtTable.Clear()

    End Sub
#End Region

#Region " txtInput_GotFocus "
    Private Sub txtInput_GotFocus(sender As Object, e As EventArgs) Handles txtInput.GotFocus

        bolScan_status = True

    End Sub
#End Region

#Region " txtInput_LostFocus "
    Private Sub txtInput_LostFocus(sender As Object, e As EventArgs) Handles txtInput.LostFocus

        bolScan_status = False

    End Sub
#End Region

#Region " ucSF255_start_order_by_barcode_Load "
    ''' <summary>
    ''' The parent handle is stored for the focus check in tmrCheck_status_Tick; this assumes the
    ''' control is already placed on a form.
    ''' </summary>
    Private Sub ucSF255_start_order_by_barcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lngParent_handle = Me.ParentForm.Handle
        translate_form()
    End Sub
#End Region

#Region " constructor "
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.init()

    End Sub
#End Region

#Region " bgwOk_button_enabled_DoWork "
    ''' <summary>
    ''' Starts from True and clears it if any row lacks Tl(3272), so an empty queue also enables OK.
    ''' The loop runs through Invoke on the UI thread because dtTable is bound to the grid.
    ''' </summary>
    Private Sub bgwOk_button_enabled_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwOk_button_enabled.DoWork

        SyncLock objLock

            Try
                bolOk_button_enabled = True
                Me.Invoke(New Action(Sub()
                                         For Each dr As DataRow In dtTable.Rows
                                             If dr("wo_status") <> tlFensavo.Tl(3272) Then
                                                 bolOk_button_enabled = False
                                             End If
                                         Next
                                     End Sub))

            Catch ex As Exception

            End Try

        End SyncLock

    End Sub
#End Region

#Region " tmrOk_button_enabled_Tick "
    ''' <summary>
    ''' A check is skipped while the previous one is still running, for example while it waits on
    ''' objLock during a long start call.
    ''' </summary>
    Private Sub tmrOk_button_enabled_Tick(sender As Object, e As EventArgs) Handles tmrOk_button_enabled.Tick
        Try

            If Not bgwOk_button_enabled.IsBusy Then

                bgwOk_button_enabled.RunWorkerAsync()

            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " bgwOk_button_enabled_RunWorkerCompleted "
    Private Sub bgwOk_button_enabled_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwOk_button_enabled.RunWorkerCompleted
        Try

            btnOK.Enabled = bolOk_button_enabled

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region " btnRetry_failed_orders_Click "
    ''' <summary>
    ''' Puts rows with Tl(5743) back to Tl(3271), so the status timer starts them again, one per
    ''' tick.
    ''' </summary>
    Private Sub btnRetry_failed_orders_Click(sender As Object, e As EventArgs) Handles btnRetry_failed_orders.Click
        Try

            For Each dr As DataRow In dtTable.Rows

                If UCase(dr("wo_status")) = UCase(tlFensavo.Tl(5743)) Then

                    dr("wo_status") = tlFensavo.Tl(3271)

                End If

            Next

            Me.UpdateCounters()

        Catch ex As Exception
            logg("Errors occurred in ucSF255_start_order_by_barcode - btnRetry_failed_orders_Click, message : " & ex.Message)
        End Try
    End Sub
#End Region

End Class
