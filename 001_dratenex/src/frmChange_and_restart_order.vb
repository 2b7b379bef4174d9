''' <summary>
''' A dialog for editing three numeric values of one running order: the run man factor, the setup
''' man factor and the planned cycle time. The order is picked by the record number passed to the
''' constructor. When the form is shown, a background worker fetches that order's row, and its
''' completion handler fills the inputs, stores the order's identifiers in fields and enables OK.
''' btnOk_Click checks the inputs and sends them to the web service, either as a restart or as an
''' in-place update, depending on the method chosen. The form closes only when the service answers
''' OK.
''' </summary>
Public Class frmChange_and_restart_order
    Private record_no As Integer
    Private dtRunning_order As DataTable
    Private p_order As Integer
    Private machine_id As String
    Private card_no As String
    Private work_order_no As String
    Sub New(record_no As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.record_no = record_no
        ' The method list is filled right after InitializeComponent. Index 0 is selected by
        ' default, and btnOk_Click reads index 0 as restart and any other index as update, so the
        ' item order here matters.
        setup_drop_down()
    End Sub
    Private Sub setup_drop_down()
        Try
            ' With the text editor hidden the user can only pick a listed item, so SelectedIndex
            ' always points at one of the two methods.
            cboMethod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
            cboMethod.Properties.Items.Clear()
            cboMethod.Properties.Items.Add(tlFensavo.Tl(6767))
            cboMethod.Properties.Items.Add(tlFensavo.Tl(6768))
            cboMethod.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub
    Private Sub bgwGet_order_info_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_order_info.RunWorkerCompleted
        Try
            ' dtRunning_order stays Nothing if the fetch threw or ds_is_valid rejected the result;
            ' then nothing is filled and nothing is enabled. Only row 0 is read.
            If Not dtRunning_order Is Nothing Then
                ' Null factors fall back to 1 and a null cycle time to 0. A 0 cycle time is
                ' refused later in btnOk_Click, so the user has to type one in.
                teMan_factor_run.Text = IIf(IsDBNull(dtRunning_order.Rows(0).Item("man_factor_run")), 1, dtRunning_order.Rows(0).Item("man_factor_run"))
                teMan_factor_setup.Text = IIf(IsDBNull(dtRunning_order.Rows(0).Item("man_factor_setup")), 1, dtRunning_order.Rows(0).Item("man_factor_setup"))
                tePlan_cycle_time.Text = IIf(IsDBNull(dtRunning_order.Rows(0).Item("plan_cycle_time")), 0, dtRunning_order.Rows(0).Item("plan_cycle_time"))
                p_order = dtRunning_order.Rows(0).Item("p_order")
                ' machine_id and card_no are kept here because btnOk_Click passes them to the
                ' service to name the order.
                machine_id = dtRunning_order.Rows(0).Item("machine_id")
                card_no = dtRunning_order.Rows(0).Item("card_no")
                work_order_no = dtRunning_order.Rows(0).Item("work_order_no")

                ' OK and the inputs are enabled only once a row has been loaded, so the service
                ' calls never run with these fields unset.
                btnOk.Enabled = True
                teMan_factor_run.Enabled = True
                teMan_factor_setup.Enabled = True
                tePlan_cycle_time.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in frmChange_and_restart_order - bgwGet_order_info_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmChange_and_restart_order_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The IsBusy guard avoids calling RunWorkerAsync while a fetch is still running, which
        ' would throw.
        If Not bgwGet_order_info.IsBusy Then
            bgwGet_order_info.RunWorkerAsync()
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If cboMethod.SelectedIndex = -1 Then
            show_three_second_message(tlFensavo.Tl(6769), Me.ParentForm, New Point(), 5)
        Else
            Try
                Dim man_factor_setup As Double
                Dim man_factor_run As Double
                Dim plan_cycle_time As Double
                ' Each value is parsed in its own Try so the message names the field that failed,
                ' and nothing is sent.
                Try
                    man_factor_setup = StringToDouble(teMan_factor_setup.Text)
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(4326))
                    Exit Sub
                End Try
                Try
                    man_factor_run = StringToDouble(teMan_factor_run.Text)
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(4325))
                    Exit Sub
                End Try
                Try
                    plan_cycle_time = StringToDouble(tePlan_cycle_time.Text)
                Catch ex As Exception
                    MsgBox(tlFensavo.Tl(4327))
                    Exit Sub
                End Try
                ' Only the first failing check is reported. Zero factors are accepted, but the
                ' cycle time must be above zero; for example run 0, setup 1.5, cycle 0 shows only
                ' the cycle time message.
                If man_factor_run < 0 Then
                    MsgBox(tlFensavo.Tl(4329))
                ElseIf man_factor_setup < 0 Then
                    MsgBox(tlFensavo.Tl(4330))
                ElseIf plan_cycle_time <= 0 Then
                    MsgBox(tlFensavo.Tl(4328))
                Else
                    Dim lst_data_to_update As List(Of String) = New List(Of String)
                    ' Each entry has the form "field;value", with the number formatted by
                    ' DoubleToString.
                    lst_data_to_update.Add("man_factor_run" & ";" & DoubleToString(man_factor_run))
                    lst_data_to_update.Add("man_factor_setup" & ";" & DoubleToString(man_factor_setup))
                    lst_data_to_update.Add("plan_cycle_time" & ";" & DoubleToString(plan_cycle_time))
                    Dim res As String

                    If cboMethod.SelectedIndex = 0 Then
                        res = objws.fensavo_restart_order_with_new_data(StrCompany_id, StrCompany_key, machine_id, card_no, lst_data_to_update.ToArray)
                    Else
                        res = objws.fensavo_update_order_with_new_data(StrCompany_id, StrCompany_key, machine_id, card_no, lst_data_to_update.ToArray)
                    End If

                    ' The reply is matched without regard to case. Any other reply keeps the form
                    ' open with the error message.
                    If res.ToUpper = "OK" Then
                        Me.Close()
                    Else
                        MsgBox(tlFensavo.Tl(4324))
                    End If
                End If
            Catch ex As Exception
                ' A failed service call gets the same message as a non-OK reply, with the detail
                ' only in the log.
                logg("Exception in frmChange_and_restart_order - validate, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                MsgBox(tlFensavo.Tl(4324))
            End Try
        End If
    End Sub

    Private Sub bgwGet_order_info_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_order_info.DoWork
        Try
            ' This runs on the worker thread and only sets dtRunning_order. The controls are
            ' updated later in RunWorkerCompleted.
            Dim ds As DataSet = objws.fensavo_get_work_order_info_from_record_no(StrCompany_id, StrCompany_key, record_no)
            If ds_is_valid(ds) Then
                dtRunning_order = ds.Tables(0)
            End If
        Catch ex As Exception
            logg("Exception in frmChange_and_restart_order - bgwGet_order_info_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmChange_and_restart_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is centred on its owner before the texts are set.
        CenterForm(Me, Me.Owner)
        Me.Text = tlFensavo.Tl(2823)
        lblMan_factor_run_label.Text = tlFensavo.Tl(4021) & ":"
        lblMan_factor_setup_label.Text = tlFensavo.Tl(4020) & ":"
        lblPlan_cycle_time_label.Text = tlFensavo.Tl(207) & ":"
        btnOk.Text = tlFensavo.Tl(3272)
        btnCancel.Text = tlFensavo.Tl(484)
        lblMethod_selection.Text = tlFensavo.Tl(7154)
    End Sub
End Class
