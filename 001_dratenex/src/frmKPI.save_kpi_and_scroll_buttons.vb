Partial Public Class frmKPI
    Inherits System.Windows.Forms.Form

    Private Sub btnKPI_edit_update_Click(sender As Object, e As EventArgs) Handles btnKPI_edit_update.Click
        Dim dgvrKPI_edit As DataGridViewRow
        dgvrKPI_edit = dgvKPI_edit.CurrentRow
        Dim strOK As Boolean = False
        Try
            If NewKPI.Code = "" Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(761))
                Exit Sub
            End If
            If NewKPI.Record_no = -1 Then
                strOK = save_KPI(True)
            Else
                strOK = save_KPI(False)
            End If

            If strOK Then
                load_KPI_datagrid(strKPI_type, dteKPI_date, strKPI_owner)
                empty_KPI_edit()
            Else
                MsgBox(tlFensavo.Tl(1165), , tlFensavo.Tl(761))
            End If

        Catch ex As Exception
            logg("Error btnKPI_edit_edit_Click(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Function save_KPI(create_new As Boolean) As Boolean

        Dim msg As String = ""
        Dim NewValueTe As String
        Dim NewValueTt As Double
        Dim mandatory_fields_are_done As Boolean
        Dim nstrColor As String
        Try

            NewKPI.Notes = txtKPI_edit_note.Text


            If NewKPI.Has_target Then
                NewKPI.Transactions_target = txtKPI_edit_target.Text
            Else
                NewKPI.Transactions_target = 0
            End If


            Select Case NewKPI.Formula_type
                Case 0
                    If IsNumeric(txtKPI_edit_value_w.Text) Then
                        NewKPI.Value_w = get_double(txtKPI_edit_value_w.Text)
                        NewKPI.Value_y = 0
                        NewKPI.Value_z = 0
                        NewValueTt = calculate_formula(Replace(Replace(NewKPI.Formula, "w", NewKPI.Value_w), ",", "."), tlFensavo)
                        If Not IsNothing(NewValueTt) Then
                            NewKPI.Value = Math.Round(NewValueTt, NewKPI.Decimals_in_formula)
                            mandatory_fields_are_done = True
                        Else
                            mandatory_fields_are_done = False
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(321), msgBoxStyle.Information, tlFensavo.Tl(761))
                        mandatory_fields_are_done = False
                    End If
                Case 1
                    If IsNumeric(txtKPI_edit_value.Text) Then
                        NewValueTe = txtKPI_edit_value.Text
                        NewKPI.Value = NewValueTe
                        NewKPI.Value_w = 0
                        NewKPI.Value_x = 0
                        NewKPI.Value_y = 0
                        NewKPI.Value_z = 0
                        mandatory_fields_are_done = True
                    Else
                        mandatory_fields_are_done = False
                    End If
                Case 2
                    If IsNumeric(txtKPI_edit_value_w.Text) And IsNumeric(txtKPI_edit_value_x.Text) Then
                        NewKPI.Value_w = get_double(txtKPI_edit_value_w.Text)
                        NewKPI.Value_x = get_double(txtKPI_edit_value_x.Text)
                        NewKPI.Value_y = 0
                        NewKPI.Value_z = 0
                        NewValueTt = calculate_formula(Replace(Replace(Replace(NewKPI.Formula, "w", NewKPI.Value_w), "x", NewKPI.Value_x), ",", "."), tlFensavo)

                        If Not IsNothing(NewValueTt) Then
                            NewKPI.Value = Math.Round(NewValueTt, NewKPI.Decimals_in_formula)
                            mandatory_fields_are_done = True
                        Else
                            mandatory_fields_are_done = False
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(321), msgBoxStyle.Information, tlFensavo.Tl(761))
                        mandatory_fields_are_done = False
                    End If
                Case 3
                    If IsNumeric(txtKPI_edit_value_w.Text) And IsNumeric(txtKPI_edit_value_x.Text) And IsNumeric(txtKPI_edit_value_y.Text) Then
                        NewKPI.Value_w = get_double(txtKPI_edit_value_w.Text)
                        NewKPI.Value_x = get_double(txtKPI_edit_value_x.Text)
                        NewKPI.Value_y = get_double(txtKPI_edit_value_y.Text)
                        NewKPI.Value_z = 0
                        NewValueTt = calculate_formula(Replace(Replace(Replace(Replace(NewKPI.Formula, "w", NewKPI.Value_w.ToString()), "x", NewKPI.Value_x.ToString()), "y", NewKPI.Value_y.ToString()), ",", "."), tlFensavo)

                        If Not IsNothing(NewValueTt) Then
                            NewKPI.Value = Math.Round(NewValueTt, NewKPI.Decimals_in_formula)
                            mandatory_fields_are_done = True
                        Else
                            mandatory_fields_are_done = False
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(321), msgBoxStyle.Information, tlFensavo.Tl(761))
                        mandatory_fields_are_done = False
                    End If
                Case 4
                    If IsNumeric(txtKPI_edit_value_w.Text) And IsNumeric(txtKPI_edit_value_x.Text) And IsNumeric(txtKPI_edit_value_y.Text) And IsNumeric(txtKPI_edit_value_z.Text) Then
                        NewKPI.Value_w = get_double(txtKPI_edit_value_w.Text)
                        NewKPI.Value_x = get_double(txtKPI_edit_value_x.Text)
                        NewKPI.Value_y = get_double(txtKPI_edit_value_y.Text)
                        NewKPI.Value_z = get_double(txtKPI_edit_value_z.Text)
                        NewValueTt = calculate_formula(Replace(Replace(Replace(Replace(Replace(NewKPI.Formula, "w", NewKPI.Value_w.ToString()), "x", NewKPI.Value_x.ToString()), "y", NewKPI.Value_y.ToString()), "z", NewKPI.Value_z.ToString()), ",", "."), tlFensavo)
                        If Not IsNothing(NewValueTt) Then
                            NewKPI.Value = Math.Round(NewValueTt, NewKPI.Decimals_in_formula)
                            mandatory_fields_are_done = True
                        Else
                            mandatory_fields_are_done = False
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(321), msgBoxStyle.Information, tlFensavo.Tl(761))
                        mandatory_fields_are_done = False
                    End If
            End Select


            If NewKPI.Target_type = "1" Or NewKPI.Target_type = "2" Then
                NewKPI.Symbol = strImage_KPI_name(cmbKPI.SelectedIndex)
            ElseIf NewKPI.Target_type = "0" Then
                NewKPI.Symbol = ""
            Else
                If Not NewKPI.Value_should_be Then
                    NewValueTt = NewKPI.Transactions_target - (NewKPI.Transactions_target * (NewKPI.Target_limit / 100))
                    If NewKPI.Value >= NewKPI.Transactions_target Then
                        nstrColor = "green"
                    ElseIf NewKPI.Value < NewKPI.Transactions_target And NewKPI.Value >= NewValueTt Then
                        nstrColor = "yellow"
                    ElseIf NewKPI.Value < NewValueTt Then
                        nstrColor = "red"
                    Else
                        nstrColor = "red"
                    End If
                    If NewKPI.Symbol_type = "shape" Then
                        nstrColor = "shape_" + nstrColor
                    ElseIf NewKPI.Symbol_type = "trafficlight" Then
                        nstrColor = "trafficlight_" + nstrColor
                    Else
                        nstrColor = "trafficlight_off"
                    End If
                    NewKPI.Symbol = nstrColor
                Else
                    NewValueTt = NewKPI.Transactions_target + (NewKPI.Transactions_target * (NewKPI.Target_limit / 100))
                    If NewKPI.Value <= NewKPI.Transactions_target Then
                        nstrColor = "green"
                    ElseIf NewKPI.Value > NewKPI.Transactions_target And NewKPI.Value <= NewValueTt Then
                        nstrColor = "yellow"
                    ElseIf NewKPI.Value > NewValueTt Then
                        nstrColor = "red"
                    Else
                        nstrColor = "red"
                    End If
                    If NewKPI.Symbol_type = "shape" Then
                        nstrColor = "shape_" + nstrColor
                    ElseIf NewKPI.Symbol_type = "trafficlight" Then
                        nstrColor = "trafficlight_" + nstrColor
                    Else
                        nstrColor = "trafficlight_off"
                    End If
                    NewKPI.Symbol = nstrColor
                End If
            End If

            If mandatory_fields_are_done Then
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If

                Dim bolSi_mother As Boolean

                If usKPI.Mother = False Then
                    bolSi_mother = True
                Else
                    bolSi_mother = False
                End If
                If create_new Then
                    msg = objws.fensavo_save_KPI_2_6_C(StrCompany_id, StrCompany_key, _
                                                      NewKPI.Code, NewKPI.KPI_date, NewKPI.Value, NewKPI.Transactions_target, NewKPI.Symbol, NewKPI.Notes, _
                                                        NewKPI.Value_w, NewKPI.Value_x, NewKPI.Value_y, NewKPI.Value_z, NewKPI.Group, bolSi_mother)
                Else
                    msg = objws.fensavo_update_KPI_transactions_2_6_C(StrCompany_id, StrCompany_key,
                                            NewKPI.Code, NewKPI.KPI_date, NewKPI.Record_no, NewKPI.Value, NewKPI.Symbol, usKPI.Username, NewKPI.Notes, _
                                                        NewKPI.Value_w, NewKPI.Value_x, NewKPI.Value_y, NewKPI.Value_z, NewKPI.Transactions_target, NewKPI.Group, bolSi_mother)
                End If

                If msg <> "OK" Then
                    error_number(msg)
                    mandatory_fields_are_done = False
                End If

                btnKPI_edit_document.Enabled = False
                btnKPI_edit_update.Enabled = False
                btnKPI_edit_delete.Enabled = False
            End If


        Catch ex As Exception
            logg("Error save_KPI, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            mandatory_fields_are_done = False
        End Try
        Return mandatory_fields_are_done
    End Function
    Private Sub btnKPI_edit_show_KPI_Click(sender As Object, e As EventArgs) Handles gpbKPI_edit_show.Click
        tabKPI.SelectTab(tabpKPI)
    End Sub

    Private Sub picKPI_show_Click(sender As Object, e As EventArgs) Handles picKPI_show_2.Click, picKPI_show_3.Click, picKPI_show_4.Click, picKPI_show_5.Click, picKPI_show_6.Click, picKPI_show_7.Click, picKPI_show_8.Click, picKPI_show_9.Click, picKPI_show_10.Click, picKPI_show_11.Click, picKPI_show_12.Click, picKPI_show_13.Click, picKPI_show_14.Click, picKPI_show_15.Click, picKPI_show_16.Click, picKPI_show_17.Click, picKPI_show_18.Click, picKPI_show_19.Click, picKPI_show_20.Click, picKPI_show_1.Click
        Dim nvalue As Integer
        Dim i As Integer = 0
        Dim chiave As Integer

        Try
            Dim strCompany_text As String
            Dim strGroup_text As String
            If IsNumeric(Microsoft.VisualBasic.Right(sender.name, 2)) Then
                nvalue = CInt(Microsoft.VisualBasic.Right(sender.name, 2))
            Else
                nvalue = CInt(Microsoft.VisualBasic.Right(sender.name, 1))
            End If

            Dim intCountRecord As Integer
            intCountRecord = AlKPI.Count
            Dim offsetKPI As Integer = 0
            If intCountRecord < intShow_total Then offsetKPI = intShow_total - intCountRecord

            For chiave = 0 To 19 - offsetKPI

                If i = nvalue - 1 Then
                    Dim offsetLoop As Integer
                    If intShow_first = 0 Then
                        offsetLoop = i
                    Else
                        offsetLoop = intShow_first + i
                    End If

                    Dim bolKPI_has_target As Boolean
                    If AlKPI(offsetLoop).Has_target = True Then
                        bolKPI_has_target = True
                    Else
                        bolKPI_has_target = False
                    End If

                    Dim dteKPI_date As Date = AlKPI(offsetLoop).KPI_date

                    If usKPI.Mother Then
                        strCompany_text = StrCompany_name + " " + tlFensavo.Tl(1320)
                    Else
                        strCompany_text = tlFensavo.Tl(921)
                    End If
                    strGroup_text = tlFensavo.Tl(1320)
                    Dim clsReportKPI_graph As New clsReport_KPI_graph("KPI graph", "", False, "", "", False, "", False)

                    clsReportKPI_graph.title = StrCompany_name + ", " & AlKPI(offsetLoop).Owner & ", " & tlFensavo.Tl(761) & " " & AlKPI(offsetLoop).Code & " " & AlKPI(offsetLoop).Description

                    clsReportKPI_graph.initzialize(AlKPI(offsetLoop).Code, AlKPI(offsetLoop).Description, strCompany_text, tlFensavo.Tl(729), AlKPI(offsetLoop).Min_y, AlKPI(offsetLoop).Max_y, _
                                                   AlKPI(offsetLoop).Target_color, AlKPI(offsetLoop).Trend_color, AlKPI(offsetLoop).Value_color, AlKPI(offsetLoop).Show_value, _
                                                   dteKPI_date, tlFensavo.Tl(489), AlKPI(offsetLoop).Decimals_in_formula, bolKPI_has_target, AlKPI(offsetLoop).Target_type, _
                                                   usKPI.Mother, AlKPI(offsetLoop).Get_average_from_mother, strGroup_text)

                    clsReportKPI_graph.CreateReport()
                    clsReportKPI_graph.show_report()

                End If
                i = i + 1
            Next

        Catch ex As Exception
            logg("Error picKPI_show_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    Private Sub tsmiFile_exit_Click(sender As Object, e As EventArgs) Handles tsmiFile_exit.Click
        If StrApp = "fensavo_KPI" Then
            Application.Exit()
        Else
            Me.Close()
        End If

    End Sub

    Private Sub tsmiTools_option_Click(sender As Object, e As EventArgs) Handles tsmiTools_option.Click
        Dim new_admin As New frmAdmin
        StrSite = "Administration"
        Dim Security_level As Integer
        If bolCheck_security = True Then
            Security_level = check_security(StrSite)
        End If


        If CDbl(usKPI.Usertype) >= Security_level Then
            new_admin.tsmiAttention.Visible = False
            new_admin.tsmiCalendar.Visible = False
            new_admin.tsmiConsumption_tool.Visible = False
            new_admin.tsmiEtouch.Visible = False
            new_admin.tsmiTarget.Visible = False
            new_admin.tsmiTools.Visible = False
            new_admin.tsmiParts.Visible = False
            new_admin.tsmiInternal_activities.Visible = False
            new_admin.tsmiLog_book.Visible = False
            new_admin.Show()
        Else
            MsgBox(tlFensavo.Tl(286) & " " & Security_level & vbCrLf & tlFensavo.Tl(287) & " " & usKPI.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
        End If

    End Sub
    Private Sub picLogga_Click(sender As Object, e As EventArgs) Handles picLogga.Click
        If StrApp = "fensavo_KPI" Then
            tabKPI.SelectTab(tabpDownload)
        End If
    End Sub
    Private Sub btnDownload_download_Click(sender As Object, e As EventArgs) Handles btnDownload_download.Click
        Loader.get_new_version_loader()
    End Sub

    Private Sub btnDownload_delete_start_ini_Click(sender As Object, e As EventArgs) Handles btnDownload_delete_start_ini.Click
        clear_start_ini(Nothing)
    End Sub

    Private Sub btnKPI_edit_document_Click(sender As Object, e As EventArgs) Handles btnKPI_edit_document.Click
        Try
            If NewKPI.Code = "" Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(761))
                Exit Sub

            End If
            If NewKPI.Instruction_documents <> "" Then
                Dim oProcess As New Process()
                Dim oStartInfo As New ProcessStartInfo(NewKPI.Instruction_documents)
                oStartInfo.WorkingDirectory = NewKPI.Instruction_documents
                oStartInfo.WindowStyle = ProcessWindowStyle.Normal
                oProcess.StartInfo = oStartInfo
                oProcess.Start()
            Else
                MsgBox(tlFensavo.Tl(1152) & " " & tlFensavo.Tl(1155), , tlFensavo.Tl(761))
            End If


        Catch ex As Exception
            logg("Error btnKPI_edit_document_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnKPI_edit_delete_Click(sender As Object, e As EventArgs) Handles btnKPI_edit_delete.Click
        Dim strOK As String = ""
        Try
            If intRecord_no <> -1 Then
                Dim ans As MsgBoxResult = MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(761))
                If ans = MsgBoxResult.Ok Then

                    strOK = "delete from object_kpi_transactions where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and record_no = " & intRecord_no


                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    strOK = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usKPI.Username, strOK)


                    If strOK <> "OK" Then

                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(761))
                    End If

                End If

                load_KPI_datagrid(strKPI_type, dteKPI_date, strKPI_owner)
                empty_KPI_edit()

            Else
                MsgBox(tlFensavo.Tl(1156), , tlFensavo.Tl(761))
            End If

        Catch ex As Exception
            logg("Error btnKPI_edit_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnKPI_show_scroll_first_Click(sender As Object, e As EventArgs) Handles btnKPI_show_scroll_first.Click
        Dim intCountRecord As Integer
        Try
            If intShow_first > 0 Then
                intCountRecord = AlKPI.Count
                fill_KPI_show(intShow_total, True, False, True, False)
                fill_KPI_trend(intShow_total, True, False, True, False)
            End If
        Catch ex As Exception
            logg("Error btnKPI_show_scroll_first_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    Private Sub btnKPI_show_scroll_up_Click(sender As Object, e As EventArgs) Handles btnKPI_show_scroll_up.Click
        Dim intCountRecord As Integer
        Try
            If intShow_first > 0 Then
                intCountRecord = AlKPI.Count
                fill_KPI_show(intShow_total, True, False, False, False)
                fill_KPI_trend(intShow_total, True, False, False, False)
            End If
        Catch ex As Exception
            logg("Error btnKPI_show_scroll_up_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnKPI_show_scroll_down_Click(sender As Object, e As EventArgs) Handles btnKPI_show_scroll_down.Click
        Dim intCountRecord As Integer
        Try
            If intShow_last <= intShow_total Then
                intCountRecord = AlKPI.Count
                fill_KPI_show(intShow_total, False, True, False, False)
                fill_KPI_trend(intShow_total, False, True, False, False)
            End If
        Catch ex As Exception
            logg("Error btnKPI_show_scroll_down_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnKPI_show_scroll_last_Click(sender As Object, e As EventArgs) Handles btnKPI_show_scroll_last.Click
        Dim intCountRecord As Integer
        Try
            If intShow_last <= intShow_total Then
                intCountRecord = AlKPI.Count
                fill_KPI_show(intShow_total, False, True, False, True)
                fill_KPI_trend(intShow_total, False, True, False, True)
            End If
        Catch ex As Exception
            logg("Error btnKPI_show_scroll_last_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub dgvKPI_edit_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvKPI_edit.CellClick
        Dim linea As DataGridViewRow

        linea = dgvKPI_edit.CurrentRow
        Try
            Dim bolKPI_from_daughter As Boolean
            If Not IsDBNull(linea.Cells("aggregate_from_daughter").Value) Then
                bolKPI_from_daughter = CBool(linea.Cells("aggregate_from_daughter").Value)
            Else
                bolKPI_from_daughter = False
            End If

            If bolKPI_from_daughter Then
                btnKPI_edit_edit.Enabled = False
            Else
                btnKPI_edit_edit.Enabled = True
            End If

            empty_KPI_edit()
        Catch ex As Exception
            logg("Error dgvKPI_edit_CellClick, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
