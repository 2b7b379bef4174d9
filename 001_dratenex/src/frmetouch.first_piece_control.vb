' Drives first-piece control during machine setup on the touch form. When control starts, the
' planned setup time is shown and the first-piece tab is selected, unless special functions send
' it elsewhere. When it ends, a stop reason is sent, prepare status is switched off and the setup
' display is reset. update_first_piece_information loads the setup figures that
' first_first_piece_control displays, and empty_first_piece_information clears them.
' send_first_piece reports setup scrap, or an SF61 target quantity, and
' bolFirst_piece_control_ready gates both the ending and the sending steps.
Imports Bugsnag
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Math
Imports dratenex.modShared
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tabpFirst_piece As System.Windows.Forms.TabPage
    Friend WithEvents tabpEnter_start_up_scarp As System.Windows.Forms.TabPage
    Friend WithEvents txtScrap_qty As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Setup figures filled by update_first_piece_information; remaining is planned minus used,
    ''' both rounded to two decimals.
    ''' </summary>
    Dim dblUsed_setup_time As Double
    Dim dblRemaining_setup As Double
    Dim dblPlanned_setup As Double
    Dim special_function61_status As String
    Dim special_function147_status As String
    Dim special_function292_status As String
    Dim special_function326_status As String
    ''' <summary>
    ''' Gate flag: second_first_piece_control acts and send_first_piece sends scrap only while it is
    ''' set, and a successful scrap report clears it.
    ''' </summary>
    Dim bolFirst_piece_control_ready As Boolean
    Public Sub first_first_piece_control()
        Try


            ' Acts only when first-piece control is on and SF1 is inactive; the label shows
            ' planned setup rounded to two decimals, converted by get_mins_from_hours when SF57 is
            ' active.
            If bolFirst_piece_control And special_function1_status <> "active" Then
                lblEnter_first_p_plan_setup.Text = Math.Round(dblPlanned_setup, 2)
                If special_function57_status = "active" Then
                    lblEnter_first_p_plan_setup.Text = get_mins_from_hours(Math.Round(dblPlanned_setup, 2))
                End If
                ' With SF147 active, switching the timer off and on restarts its interval and the
                ' tab change is skipped entirely.
                If special_function147_status = "active" Then
                    tmrControl.Enabled = False
                    tmrControl.Enabled = True
                    Exit Sub
                ElseIf show_warning_if_allowed(tabeTouch.SelectedTab) Then
                    If special_function292_status = "active" Then
                        sf292_prevents_first_piece(False)
                    End If
                    If Not objSF292_state.SF292_value Then
                        tabeTouch.SelectTab(tabpFirst_piece)
                        ' Lets the tab change paint before the caller continues.
                        Application.DoEvents()
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in first_first_piece_control, message : " & ex.Message)
        End Try
        ' A separate Try block, so a failure above does not skip the SF326 stop code; errors here
        ' are swallowed, and an empty code sends nothing.
        Try
            ' SF326 stop prepare code if active
            If special_function326_status = "active" Then
                strPrepare_code = get_sf_326_stop_code()
                If strPrepare_code <> "" Then
                    send_stop_reason_webservice(strPrepare_code, tlFensavo.Tl(6166))
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub update_first_piece_information()
        Dim dblSetup_time As Double
        Dim strActive_locations As String
        Dim i As Integer
        Dim ds As New DataSet
        Try
            ' Collects locations of running orders that share the first card, e.g. orders 1 and 3
            ' on that card with locations A and C give "A,C,", trimmed below to "A,C"; with no
            ' match the trim throws and the empty Catch absorbs it.
            For i = 1 To intRunningorders
                If r_cardno(1) = r_cardno(i) Then
                    strActive_locations = strActive_locations & r_locations(i) & ","
                End If
            Next i
            strActive_locations = Mid(strActive_locations, 1, Len(strActive_locations) - 1)
        Catch
        End Try
        Try
            If Not IsNothing(r_cardno) Then
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                ' Takes the first row of the first table; if no DataSet returns, used setup
                ' becomes 1 and planned keeps its previous value. E.g. planned 2.5 and setup 0.756
                ' give used 0.76 and remaining 1.74.
                ds = objws.fensavo_get_setup_time_by_p_order(StrCompany_id, StrCompany_key, p_order_no)
                If IsNothing(ds) Then
                    dblSetup_time = 1
                Else
                    dblSetup_time = ds.Tables(0).Rows(0).Item("setup_time")
                    dblPlanned_setup = ds.Tables(0).Rows(0).Item("planned_setup_time")

                End If
                dblUsed_setup_time = Math.Round(dblSetup_time, 2)
                dblRemaining_setup = Math.Round(dblPlanned_setup - dblUsed_setup_time, 2)
            End If
        Catch ex As Exception
            logg("Error update_first_piece_information(), " & ex.Message)


        End Try

    End Sub
    ''' <summary>
    ''' Resets the labels to "--" and zeroes used and remaining, but leaves dblPlanned_setup as it
    ''' was.
    ''' </summary>
    Private Sub empty_first_piece_information()
        lblEnter_first_p_plan_setup.Text = "--"
        lblEnter_first_p_remaining_setup.Text = "--"
        lblEnter_first_p_used_setup.Text = "--"
        dblUsed_setup_time = 0
        dblRemaining_setup = 0
    End Sub

    Public Sub second_first_piece_control()
        Try
            ' Index 1 is the first order, so scrap_card is set only when that slot exists; a
            ' Nothing array throws here and is handled in the Catch.
            If r_cardno.Length > 1 Then
                scrap_card = r_cardno(1)
            End If

            If bolFirst_piece_control Then
                ' The stop reason is sent only for a code longer than one character.
                If Len(strFirst_piece_code) > 1 And bolFirst_piece_control_ready Then
                    send_stop_reason_webservice(strFirst_piece_code, tlFensavo.Tl(6167))
                End If
                If bolFirst_piece_control_ready Then
                    update_prepare_status("off", "second_first_piece_control")
                    empty_first_piece_information()
                    ' Order matters: prepare goes off, the display is cleared and the ini is saved
                    ' before totals update and the next tab is chosen: start-up scrap entry under
                    ' SF61, otherwise show_tab(False).
                    save_ini_to_machine_file()
                End If
                If bolFirst_piece_control_ready Then
                    update_card_total()
                    If special_function61_status = "active" Then
                        tabeTouch.SelectTab(tabpEnter_start_up_scarp)
                    Else
                        show_tab(False)
                    End If
                End If
            End If
        Catch ex As Exception
            If IsNothing(r_cardno) Then
                MsgBox(tlFensavo.Tl(1259) & "!", MsgBoxStyle.Exclamation, StrApp)
                show_tab(False)
            Else
                logg("Errors occurred in second_first_piece_control, message : " & ex.Message)
            End If

        End Try
    End Sub

    Public Sub send_first_piece()
        Dim scrap_qty As Double
        Try
            If bolFirst_piece_control_ready Then
                ' Scrap is produced quantity minus the entered quantity, e.g. 50 − 47 = 3; Val
                ' yields 0 for non-numeric text, and a negative result sends nothing.
                scrap_qty = Val(lblprod_qty.Text) - Val(txtScrap_qty.Text)
                If scrap_qty >= 0 And Len(strScrap_code_setup) > 0 Then
                    Dim rsq_message As String = "RSQ;" & StrCompany_id & ";" & strMachine_id & ";" & scrap_card & ";" & strScrap_code_setup & ";" & scrap_qty & ";"
                    Dim datea As DateTime = Now()

                    Dim date_time As String = datea.ToString("yyyy-MM-dd HH:mm:ss")
                    ' On success the flag is cleared so the scrap is not sent twice; on failure a
                    ' message shows and the flag stays set for a retry.
                    If send_scrap_reason_WS(r_cardno(1), strScrap_code_setup, scrap_qty, date_time, "", "", False, "", "", "", "", "send_first_piece") Then
                        bolFirst_piece_control_ready = False
                    Else
                        MsgBox(tlFensavo.Tl(929) & ". " & tlFensavo.Tl(1018), MsgBoxStyle.Exclamation, tlFensavo.Tl(65))
                    End If

                ElseIf Len(strScrap_code_setup) = 0 AndAlso IsNumeric(txtScrap_qty.Text) Then

                    ' With no setup scrap code, a numeric entry under SF61 is reported as the
                    ' target quantity instead.
                    If special_function61_status = "active" Then
                        ' this will cover the target qty sf61
                        Dim respons_msg As String = ""
                        Dim prod_qty As Double = Val(txtScrap_qty.Text)
                        respons_msg = objws.fensavo_report_SF61_target_qty(StrCompany_id, StrCompany_key, strMachine_id, r_cardno(1), r_porder(1), r_op_number(1), r_ManufactOrderLineNo(1), prod_qty)
                        ' The reply splits on ";" into a status and a number: a non-OK status
                        ' shows the text whose id is that number, while OK shows message 5117 with
                        ' [x] replaced by the quantity.
                        If UCase(divide(respons_msg, ";")(0)) <> "OK" AndAlso IsNumeric(divide(respons_msg, ";")(1)) Then
                            show_three_second_message(tlFensavo.Tl(divide(respons_msg, ";")(1)), Me, Nothing, 3)
                        ElseIf UCase(divide(respons_msg, ";")(0)) = "OK" AndAlso IsNumeric(divide(respons_msg, ";")(1)) Then
                            show_three_second_message(tlFensavo.Tl(5117).Replace("[x]", "[" & prod_qty.ToString() & "]"), Me, Nothing, 3)
                        End If
                    End If

                End If
            End If
            ' Leaves the tab whether or not anything was sent; an exception skips this and shows
            ' message 5116 instead.
            show_tab(False)
        Catch ex As Exception
            show_three_second_message(tlFensavo.Tl(5116), Me, Nothing, 3)
            logg("Errors occurred in frmetouch, send_first_piece, message : " & ex.Message)
        End Try

    End Sub
    Public Sub adjust_system()
        ' The second-order panel and its fields are visible only in multi-order mode.
        If bolMulti_orders = False Then
            ro_panel2.Hide()
            r_runqty_2.Hide()
            r_planqty_2.Hide()
            r_scrapqty_2.Hide()
            r_remainingqty_2.Hide()
            r_partno_2.Hide()
            r_porder_2.Hide()
        Else
            ro_panel2.Show()
            r_runqty_2.Show()
            r_planqty_2.Show()
            r_scrapqty_2.Show()
            r_remainingqty_2.Show()
            r_partno_2.Show()
            r_porder_2.Show()
        End If
    End Sub


End Class
