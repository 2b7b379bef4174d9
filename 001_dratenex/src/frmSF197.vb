Public Class frmSF197
    '#############################################################################################################
    '#############################################################################################################
    '##################################### Events ################################################################
    '#############################################################################################################
    '#############################################################################################################

    Event SF197_wo_state_changed(ByVal state As String)
    Event SF197_reloaded_wo_info()

    '############################################################################################################
    '#### Properties
    '############################################################################################################

    '### The work_order property holds the work order shown and ended by this form.
    Dim strOrder As String = ""
    Public Property work_order() As String
        Set(ByVal value As String)
            strOrder = value
        End Set
        Get
            work_order = strOrder
        End Get
    End Property

    Dim strCard_no As String = ""
    Public Property card_no() As String
        Set(ByVal value As String)
            strCard_no = value
        End Set
        Get
            card_no = strCard_no
        End Get
    End Property

    Dim iReload_count As Integer = 0
    Dim intReload_count As Integer = 0

    '############################################################################################################
    '#### The keep_checking_status property is true or false, when true then do not deactivate the timer
    '############################################################################################################
    Dim bolKeep_checking_status As Boolean
    Public Property keep_checking_status() As Boolean
        Set(ByVal value As Boolean)
            bolKeep_checking_status = value
        End Set
        Get
            keep_checking_status = bolKeep_checking_status
        End Get
    End Property

    '############################################################################################################
    '### Always call this public subroutine to activate the timer.
    '############################################################################################################
    Public Sub activate_timer()
        Try
            tmrCheck_status.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    '############################################################################################################
    '### Always call this public subroutine to deactivate the timer.
    '############################################################################################################
    Public Sub deactivate_timer()
        Try
            tmrCheck_status.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    '###########################################################################################
    '### Delegate to set SF197 text
    '###########################################################################################
    Public Delegate Sub set_SF197_text(ByVal strText As String)

    ''' <summary>
    ''' The form starts hidden and is only shown by an "on" state change.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Me.Visible = False
    End Sub


    ''' <summary>
    ''' A close request by the user is cancelled and the form is only hidden, so
    ''' the same instance keeps its timer, worker and order data for the next "on" state.
    ''' </summary>
    Private Sub frmSF197_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            Me.Visible = False
            e.Cancel = True
        End If
    End Sub

    '############################################################################################################
    '### On form load, set the translated texts
    '############################################################################################################
    Private Sub frmSF197_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.lblSF197_message.Text = tlFensavo.Tl(4454)


            Me.btnSF197_end_order.Text = tlFensavo.Tl(4455)

        Catch ex As Exception
            logg("Errors occurred in frmSF197, frmSF197_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    '############################################################################################################
    '### The reloaded info is sent to this form. On each event that follows a status check and change this sub is executed
    '############################################################################################################
    Private Sub reloaded_wo_info()
        Try
            'display last check time at the title bar
            Me.Text = tlFensavo.Tl(3726) & " : " & Format(Now, "yyyy-MM-dd HH:mm:ss")

            ' The counter cycles 1, 2, 0, 1, ... and sets how many dots follow the waiting text.
            ' Starting from 0, three reloads show one dot, then two dots, then none.
            iReload_count += 1
            If iReload_count = 3 Then iReload_count = 0

            ' The first translated text is expected to hold a "[]" placeholder. With work_order
            ' "W1" it becomes "[W1]". Without the placeholder, the order number does not appear.
            set_info_text(tlFensavo.Tl(4457).ToString.Replace("[]", "[" & work_order & "]") _
                          & ", " & tlFensavo.Tl(4458) & New String("."c, iReload_count))

        Catch ex As Exception
            logg("Errors occurred in frmSF197, reloaded_wo_info, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    '###########################################################################################
    '### Sets text in form
    '###########################################################################################
    Private Sub set_info_text(ByVal strText As String)
        Try
            ' Text can arrive from a non-UI thread. Calls made off the UI thread are re-run on it
            ' through Invoke before the label is set.
            If Me.InvokeRequired Then
                Dim set_SF197 As New set_SF197_text(AddressOf set_info_text)
                Me.Invoke(set_SF197, New Object() {strText})
            Else
                Me.lblSF197_message.Text = strText
            End If
        Catch ex As Exception

        End Try
    End Sub

    '############################################################################################################
    '### Each time the state of the work order changed this sub is executed
    '############################################################################################################
    Sub wo_state_changed(ByVal strState As String) Handles Me.SF197_wo_state_changed
        Try
            ' Only "off" and "on" are acted on. Any other state leaves the form as it is.
            If strState = "off" Then
                Me.Visible = False
            ElseIf strState = "on" Then
                ' The button text is set again on every "on", so it always shows the translated
                ' end text when the form reappears.
                Me.btnSF197_end_order.Text = tlFensavo.Tl(4455)
                ' TopMost keeps the dialog above the main terminal window while an order is
                ' waiting.
                Me.TopMost = True
                Me.BringToFront()
                Me.Visible = True
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF197, wo_state_changed, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSF197_end_order_Click(sender As Object, e As EventArgs) Handles btnSF197_end_order.Click
        Try
            ' The form is hidden before the server call, so it stays hidden even if stopping the
            ' order fails or throws.
            Me.Visible = False


            frmetouch.tabeTouch.SelectTab("tabpOrder")

            ' The fields are joined with semicolons, and the string ends with a trailing
            ' semicolon. The order of the fields matters to the receiving call.
            Dim strStop_reasons As String = StrCompany_id & ";" & StrCompany_key & ";" & strMachine_id & ";" & Format(Now, "yyyy-MM-dd HH:mm:ss") & ";" & card_no & ";" & strOrder & ";"   'Param01=CompanyId, Param02=key, Param03=machine_id, Param04=last update(now), Param05=card_no, Param06=work_order, 
            ' The reply is compared case-insensitively against "OK". Any other reply shows a
            ' message, but the running orders are still reloaded below.
            If UCase(objws.fensavo_stop_work_order_16_1_123(StrCompany_id, StrCompany_key, strStop_reasons, "SF197", "eTouch", "A", True)) <> "OK" Then
                'Did not stop work order properly
                MsgBox(tlFensavo.Tl(493), , tlFensavo.Tl(492))
            End If


            frmetouch.read_running_orders(0, False)
            frmetouch.refresh_etouch_running_order_externally()
            '###
            '### Stop log is written, now await activity for other work order (after confirm of tool or comment layer)
            '###

        Catch ex As Exception
            logg("Errors occurred in btnSF197_end_order_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    '################################################################################################        
    '### Timer to start the background worker to retrieve the work order status
    '################################################################################################
    Private Sub tmrCheck_status_Tick(sender As Object, e As EventArgs) Handles tmrCheck_status.Tick
        'deactivate timer
        tmrCheck_status.Enabled = False
        Try
            ' RunWorkerAsync throws while a previous check is still running, so a slow server call
            ' makes this tick skip its check instead of stacking another one. The timer is
            ' re-enabled after the tick in every case, independent of keep_checking_status.
            If bgwCheck_status.IsBusy <> True Then
                bgwCheck_status.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrCheck_status_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        'activate timer
        tmrCheck_status.Enabled = True
    End Sub

    '################################################################################################
    '#### Retrieve the work order status
    '################################################################################################
    Private Sub bgwCheck_status_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCheck_status.DoWork
        ' This runs on a worker thread. It only sets the flag and must not touch controls. The
        ' label and title are updated in RunWorkerCompleted, on the UI thread.
        Dim ds As New DataSet
        ' The value stays False when the column is missing or no row is true. In that case polling
        ' stops below.
        Dim bolWait_for_machine As Object = False
        Try
            'get work order information
            ds = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, strMachine_id, False)
            ' An invalid or empty data set is treated as a finished order and also stops polling.
            If ds_is_valid(ds) Then
                'work order is running
                If ds.Tables(0).Columns.Contains("wait_for_machine") Then
                    'The wait_for_machine can sometimes contain both a false and true value, this indicates that some operators did confirmed the tool and some operators did not.
                    'Active, interactive forms will be polling every 3 seconds for the current status of the work order.
                    'Active, interactive forms should continue polling when the first operator did confirmed the tool but the second operator did not confirmed the tool.
                    'Active, interactive forms should stop polling when all operators who were associated with the work order did confirmed the tool.
                    For Each row As DataRow In ds.Tables(0).Rows
                        ' Any single row still waiting for the machine is enough to keep polling,
                        ' so the loop stops at the first true value. It only stops polling when
                        ' every row, meaning every operator, has confirmed the tool.
                        If row("wait_for_machine") = True Then
                            bolWait_for_machine = True
                            Exit For
                        End If
                    Next
                End If
                'The wait_for_machine is false, the order can be prepared for printing
                bolKeep_checking_status = IIf(bolWait_for_machine, True, False)
            Else
                'work order is finished
                bolKeep_checking_status = False
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwCheck_status_DoWork, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    '################################################################################################
    '#### Work order status retrieved proceed with reloaded order information
    '################################################################################################
    Private Sub bgwCheck_status_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCheck_status.RunWorkerCompleted
        ' Exceptions in DoWork are caught there, so this runs after every check, failed or not.
        ' The title time and dots advance even when the server call failed.
        Try
            'trigger event
            reloaded_wo_info()
        Catch ex As Exception
            logg("Errors occurred in bgwCheck_status_RunWorkerCompleted, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
