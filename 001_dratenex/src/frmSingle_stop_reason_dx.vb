' Shows one machine stop and lets the user change its stop reason and note. The caller sets
' machine_id, machine_description and stop_number before showing the form, because the Load
' handler reads them to fill the reason list and fetch the stop from the web service. The update
' button builds one SQL batch that sets the reason and replaces the note inside a transaction,
' then sends it to the web service and checks for an "OK" reply. Closing the form raises the
' shared flag that asks for the activity list to be reloaded.
Option Strict Off

Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors

Public Class frmSingle_stop_reason_dx
    Private Sub frmSingle_stop_reason_dx_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Set on every FormClosed event, whatever the outcome of the edit.
        bolActivity_list_reload_needed = True
    End Sub

    Private strMachine_id As String
    Private strMachine_description As String
    ''' <summary>
    ''' Defaults to -1 when the caller never sets stop_number, and that value is then passed
    ''' unchanged to the stop lookup.
    ''' </summary>
    Private intStop_number As Int32 = -1

    Public Property machine_description() As String
        Get
            machine_description = strMachine_description

        End Get
        Set(value As String)
            strMachine_description = value

        End Set
    End Property

    Public Property machine_id() As String
        Get
            machine_id = strMachine_id

        End Get
        Set(value As String)
            strMachine_id = value

        End Set
    End Property

    Public Property stop_number() As Int32
        Get
            stop_number = intStop_number

        End Get
        Set(value As Int32)
            intStop_number = value

        End Set
    End Property

    Private Sub frmSingle_stop_reason_dx_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Dim ds_single_stop_reason = New DataSet

        Try

            txtSingle_stop_text_value.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
            txtSingle_stop_text_value.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Near
            translate_form()
            fill_stop_reason_combobox()

            ' With no machine the form stays open but shows no stop data. The reason list has
            ' already been requested with the empty id.
            If strMachine_id = "" Then
                MsgBox(tlFensavo.tl(3295), MsgBoxStyle.Information, StrApp)
                Exit Sub
            End If

            ' Only the first row of the returned table is used.
            ds_single_stop_reason = objws.fensavo_get_single_stop_info(StrCompany_id, StrCompany_key, strMachine_id, intStop_number)

            If ds_is_valid(ds_single_stop_reason) Then

                With ds_single_stop_reason.Tables(0).Rows(0)

                    lblSingle_stop_stop_number_value.Text = .Item("stop")
                    lblSingle_stop_start_time_value.Text = .Item("mintime")
                    lblSingle_stop_end_time_value.Text = .Item("maxtime")
                    ' Divides by 3600 and rounds to two decimals, so a tot_stop_time of 5400 is
                    ' shown as 1.5.
                    lblSingle_stop_duration_value.Text = Math.Round(.Item("tot_stop_time") / 3600, 2)
                    ' Combobox items have the form "code:description", so the stored reason is
                    ' matched using ":" as the separator.
                    choose_value_in_dx_combobox_dual_data(cbxSingle_stop_stopreasons, CStr(.Item("stop_reason")), ":")
                    lblSingle_stop_machine_value.Text = strMachine_id + ":" + strMachine_description

                    ' A note stored as "@!" is shown as an empty text box.
                    If .Item("note") = "@!" Then
                        txtSingle_stop_text_value.Text = ""
                    Else

                        txtSingle_stop_text_value.Text = .Item("note")
                    End If

                End With
            Else
                MsgBox(tlFensavo.tl(3296), MsgBoxStyle.Exclamation, StrApp)
                ' Dispose is posted through BeginInvoke, so the form is removed only after the
                ' Load handler has returned.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
            End If

        Catch ex As Exception
            logg("Errors occurred in frmSingle_stop_reason_dx, frmSingle_stop_reason_dx_Load, message : " + ex.Message)
            MsgBox(tlFensavo.tl(3296), MsgBoxStyle.Exclamation, StrApp)
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Dispose))
        End Try

    End Sub

    Private Sub translate_form()

        Try

            lblActivity_list_header.Text = tlFensavo.tl(2319)
            lblSingle_stop_stop_number_header.Text = tlFensavo.tl(421)
            lblSingle_stop_stop_reason_header.Text = tlFensavo.tl(168)
            lblSingle_stop_start_time_header.Text = tlFensavo.tl(51)
            lblSingle_stop_end_time_header.Text = tlFensavo.tl(53)
            Me.Text = tlFensavo.tl(2319)
            btnSingle_stop_cancel.Text = tlFensavo.tl(484)
            btnSingle_stop_update.Text = tlFensavo.tl(169)
            lblSingle_stop_duration_header.Text = tlFensavo.tl(3297)
            lblSingle_stop_machine_header.Text = tlFensavo.tl(1)
            lblSingle_stop_text_header.Text = tlFensavo.tl(366)


        Catch ex As Exception
            logg("Errors occurred in frmSingle_stop_reason_dx, translate_form, message : " + ex.Message.ToString)
        End Try

    End Sub

    Private Sub fill_stop_reason_combobox()

        Dim ds = New DataSet
        Dim int_unplanned_only As Int32

        Try

            cbxSingle_stop_stopreasons.Properties.Items.Clear()

            ' "-" is a placeholder entry. Choosing it makes the update button do nothing.
            cbxSingle_stop_stopreasons.Properties.Items.Add("-")

            ' Fetch the list of machine-bound stopreasons if applicable.
            If objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, strMachine_id, 66) Then
                ds = objws.fensavo_get_machine_bound_stop_reason_list(StrCompany_id, StrCompany_key, strMachine_id)
            Else
                ' The category "All" or an empty category gives 0. Any other category gives 1.
                If strMachine_stop_category = "All" Or strMachine_stop_category = "" Then
                    int_unplanned_only = 0
                Else
                    int_unplanned_only = 1
                End If

                ' Else fetch the list of generic stopreasons
                ds = objws.fensavo_get_generic_stop_reasons_2_6(StrCompany_id, StrCompany_key, strMachine_stop_category, int_unplanned_only)
            End If

            If ds_is_valid(ds) Then

                ' Fill combobox
                For Each d As DataRow In ds.Tables(0).Rows
                    ' Each entry is the code and description joined by ":", which is the format
                    ' the load and update code split on.
                    cbxSingle_stop_stopreasons.Properties.Items.Add(d.Item("stop_code") & ":" & d.Item("stop_description"))
                Next

            End If

        Catch ex As Exception
            logg("Errors occurred in frmSingle_stop_reason_dx, fill_stop_reason_combobox, message : " + ex.Message)

        End Try

    End Sub

    Private Sub btnSingle_stop_cancel_Click(sender As Object, e As EventArgs) Handles btnSingle_stop_cancel.Click
        Me.Dispose()

    End Sub

    Private Sub btnSingle_stop_update_Click(sender As Object, e As EventArgs) Handles btnSingle_stop_update.Click

        Dim strsql As String

        Try


            If cbxSingle_stop_stopreasons.Text = "-" Then
                ' Do nothing

            Else
                strsql = "begin transaction" & vbCrLf
                ' The code is the first element that divide returns for ":". Single quotes in it
                ' are doubled so they stay inside the SQL literal.
                strsql = strsql & "update object_transaction set stop_reason = '" & Replace(divide(cbxSingle_stop_stopreasons.Text, ":")(0), "'", "''") & "' where " & vbCrLf
                ' The stop number is read back from the label filled at load time and is inserted
                ' unquoted as a number.
                strsql = strsql & " company_id = '" & StrCompany_id & "' and stop = " & lblSingle_stop_stop_number_value.Text & " and machine_id = '" & strMachine_id & "'" & vbCrLf

                ' Every note for this stop is deleted before any new one is inserted, so a blank
                ' text box removes the existing note.
                strsql = strsql & "delete from object_stop_notes where company_id = '" & StrCompany_id & "' and machine_id = '" & strMachine_id & "' and stop = " & lblSingle_stop_stop_number_value.Text & vbCrLf

                If Trim(txtSingle_stop_text_value.Text) = "" Then

                    ' Do nothing

                Else

                    strsql = strsql + "insert into object_stop_notes (company_id, machine_id, trans_time, stop, note, stop_code )" & vbCrLf
                    ' The new note stores the server time from getdate() and repeats the chosen
                    ' stop code alongside the text.
                    strsql = strsql & "select '" & StrCompany_id & "', '" & strMachine_id & "', getdate(), " & lblSingle_stop_stop_number_value.Text & ", '" & Replace(txtSingle_stop_text_value.Text, "'", "''") & "', '" & Replace(divide(cbxSingle_stop_stopreasons.Text, ":")(0), "'", "''") & "'" & vbCrLf

                End If

                strsql = strsql & "commit transaction"

                ' The reply is upper-cased first, so "ok" in any letter case also counts as
                ' success.
                If UCase(objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, strsql)) <> "OK" Then

                    MsgBox(tlFensavo.tl(465) & ", " & LCase(tlFensavo.tl(2422)), MsgBoxStyle.Exclamation, StrApp)
                Else

                    ' On success the form stays open and shows a short message centered on itself.
                    Dim frmThree_second_message As New frmThree_second_message

                    With frmThree_second_message
                        .StartPosition = FormStartPosition.CenterParent
                        .text_align = "middlecenter"
                        .parent_control = Me
                        .Size = New System.Drawing.Size(250, 100)

                        .message = tlFensavo.tl(248) 'sparat

                        .lblMessage.Font = New System.Drawing.Font(.lblMessage.Font.FontFamily, 20)

                        .header = ""

                        .Show()

                    End With


                End If

            End If

        Catch ex As Exception
            ' Any exception is only logged, so the user sees no message for it.
            logg("Errors occurred in btnSingle_stop_update_click, message : " + ex.Message)
        End Try

    End Sub



End Class
