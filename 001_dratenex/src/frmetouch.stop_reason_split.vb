' Drives the stop-reason history screen: it colours up to 14 row panels from dsStop_reason, opens
' frmSplit_stop_reason to split one chosen stop, reloads the history list and switches the
' statistics tab to scrap statistics. The "selected" column of dsStop_reason is the state these
' methods share. paint_panel_background_from_ds reads it to colour panels and to decide whether
' splitting is allowed, and get_selected_stop_to_split reads it to find the row to split.
' reload_stop_reason_history empties, fetches and then repaints, so the panels and the split
' button follow the data just loaded.
Imports System.Math
Imports System.Net.Mail
Imports System.Threading

Imports dratenex.modAdam_opc_client
Imports dratenex.modOpc_da_client
Imports dratenex.modOkuma
Imports dratenex.modShared
Imports dratenex.modSocket_client
Imports dorvario.modWebservice
Imports dratenex.modFolder_actions


Imports DevExpress.Charts.Designer.Native
Imports DevExpress.Utils.About
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports System.IO.Ports
Imports System.Web.Services
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.FileIO
Imports Newtonsoft.Json
Imports System.Net.NetworkInformation
Imports System.Globalization.CultureInfo
Imports System.Security.Cryptography

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Dataset row index of the stop chosen for splitting, as returned by
    ''' get_selected_stop_to_split; -1 means no row is marked.
    ''' </summary>
    Dim intSelected_stop_reason_history As Integer
    ''' <summary>
    ''' Only the exact string "active" lets paint_panel_background_from_ds enable the split button;
    ''' any other value, including an unset one, keeps it disabled.
    ''' </summary>
    Dim special_function46_status As String
    ''' <summary>
    ''' When exactly "active", reload_stop_reason_history appends an extra translated segment to the
    ''' history header.
    ''' </summary>
    Dim special_function92_status As String

#Region "stop_reason_history"

#End Region
#Region "stop_reason_history"

    ''' <summary>
    ''' Maps a window of up to 14 dataset rows onto panels pnlStop_reason1..14. It starts at offset
    ''' intShow_first_stop_history, paints selected rows green and others WhiteSmoke, then sets the
    ''' split button's Enabled state from how many visible rows are selected.
    ''' </summary>
    Private Sub paint_panel_background_from_ds()

        Dim row As Integer = 1
        Dim running_rows As Integer = 0

        If ds_is_valid(dsStop_reason) Then
            Try

                ' Panel n shows row intShow_first_stop_history + n - 1, and the loop stops at the
                ' last row. Example: offset 10 with 15 rows paints panels 1–5 from rows 10–14.
                ' Panels 6–14 keep whatever colour they had before.
                Do While row < 15 And intShow_first_stop_history + row <= dsStop_reason.Tables(0).Rows.Count

                    Select Case row
                        Case 1
                            ' A DBNull "selected" counts as "0", so only rows explicitly marked
                            ' "1" turn green and count toward running_rows.
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason1.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason1.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason1.Refresh()
                        Case 2
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason2.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason2.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason2.Refresh()
                        Case 3
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason3.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason3.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason3.Refresh()
                        Case 4
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason4.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason4.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason4.Refresh()
                        Case 5
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason5.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason5.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason5.Refresh()
                        Case 6
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason6.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason6.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason6.Refresh()
                        Case 7
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason7.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason7.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason7.Refresh()
                        Case 8
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason8.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason8.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason8.Refresh()
                        Case 9
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason9.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason9.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason9.Refresh()
                        Case 10
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason10.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason10.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason10.Refresh()
                        Case 11
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason11.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason11.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason11.Refresh()
                        Case 12
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason12.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason12.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason12.Refresh()
                        Case 13
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason13.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason13.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason13.Refresh()
                        Case 14
                            If IIf(IsDBNull(dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")), "0", dsStop_reason.Tables(0).Rows(intShow_first_stop_history + row - 1)("selected")) = "1" Then
                                pnlStop_reason14.BackColor = Color.Green
                                running_rows = running_rows + 1
                            Else
                                pnlStop_reason14.BackColor = Color.WhiteSmoke
                            End If
                            pnlStop_reason14.Refresh()
                    End Select

                    row += 1
                    ' Pumps the message queue after each panel so the Refresh calls show row by
                    ' row. Other UI events can therefore run in the middle of this loop.
                    Application.DoEvents()
                Loop


                ' Splitting works on a single stop, so the button is disabled when two or more
                ' visible rows are selected. Only rows inside the painted window are counted.
                If running_rows > 1 And btnStop_reason_history_split_stop_reason.Visible Then

                    btnStop_reason_history_split_stop_reason.Enabled = False

                Else
                    ' With zero or one selected row, the button is enabled only when bolSUO is
                    ' false and special function 46 is "active". In every other case it stays
                    ' disabled.
                    If Not bolSUO Then

                        If special_function46_status = "active" Then
                            btnStop_reason_history_split_stop_reason.Enabled = True
                        Else
                            btnStop_reason_history_split_stop_reason.Enabled = False
                        End If

                    Else
                        btnStop_reason_history_split_stop_reason.Enabled = False
                    End If

                End If

            Catch ex As Exception
                logg("Errors occurred in paint_panel_background_from_ds, message : " & ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Turns every stop-reason panel except the one passed in to WhiteSmoke, leaving the passed
    ''' panel's colour as it is. The match is by control name against "pnlStop_reason" &amp; n.
    ''' </summary>
    Public Sub reset_color_all_other_stop_reason_panels(panel As Panel)


        ' For company id "1001" the method changes nothing, so the other panels keep their current
        ' colours.
        If StrCompany_id <> "1001" Then

            Dim cnt As Integer = 1

            Do While cnt < 15

                If "pnlStop_reason" & cnt <> panel.Name Then

                    Select Case cnt
                        Case 1
                            pnlStop_reason1.BackColor = Color.WhiteSmoke
                        Case 2
                            pnlStop_reason2.BackColor = Color.WhiteSmoke
                        Case 3
                            pnlStop_reason3.BackColor = Color.WhiteSmoke
                        Case 4
                            pnlStop_reason4.BackColor = Color.WhiteSmoke
                        Case 5
                            pnlStop_reason5.BackColor = Color.WhiteSmoke
                        Case 6
                            pnlStop_reason6.BackColor = Color.WhiteSmoke
                        Case 7
                            pnlStop_reason7.BackColor = Color.WhiteSmoke
                        Case 8
                            pnlStop_reason8.BackColor = Color.WhiteSmoke
                        Case 9
                            pnlStop_reason9.BackColor = Color.WhiteSmoke
                        Case 10
                            pnlStop_reason10.BackColor = Color.WhiteSmoke
                        Case 11
                            pnlStop_reason11.BackColor = Color.WhiteSmoke
                        Case 12
                            pnlStop_reason12.BackColor = Color.WhiteSmoke
                        Case 13
                            pnlStop_reason13.BackColor = Color.WhiteSmoke
                        Case 14
                            pnlStop_reason14.BackColor = Color.WhiteSmoke

                    End Select

                End If
                cnt += 1
            Loop

            ' A single repaint of the whole form after all colours are set, rather than one
            ' refresh per panel.
            Me.Refresh()

        End If

    End Sub

    ''' <summary>
    ''' Finds the first marked history row and rejects stops shorter than 3 minutes. Otherwise it
    ''' hands that row's stop data to frmSplit_stop_reason.show_input_form. back_to_main_tab stays
    ''' disabled while this runs and is re-enabled in Finally, including on the early Exit Sub
    ''' paths.
    ''' </summary>
    Private Sub btnStop_reason_history_split_stop_reason_Click(sender As Object, e As EventArgs) Handles btnStop_reason_history_split_stop_reason.Click

        Dim frmetouch_frmSplit_stop_reason As New frmSplit_stop_reason

        Try

            back_to_main_tab.Enabled = False
            ' Resetting to -1 first means a failed lookup can never leave an index from an earlier
            ' click in place.
            intSelected_stop_reason_history = -1
            ' get_selected_stop_to_split returns -1 when no row is marked, when the dataset
            ' is not valid or when the lookup throws.
            intSelected_stop_reason_history = get_selected_stop_to_split()

            If intSelected_stop_reason_history = -1 Then
                ' With no marked row, the user gets an informational message and the split form is
                ' never shown.
                MsgBox(tlFensavo.Tl(2328), vbInformation, StrApp)
                Exit Sub

            End If

            frmetouch_frmSplit_stop_reason.company_id = StrCompany_id

            If intSelected_stop_reason_history > -1 Then
                ' The stop_reason_hst_* and stop_reason_stop* arrays are indexed by the dataset
                ' row position, so they must be in the same order as dsStop_reason rows. Example:
                ' start 10:00:00, stop 10:02:30 gives fewer than 3 minutes and is rejected. The
                ' message reports the real length in seconds (150).
                If DateDiff(DateInterval.Minute, stop_reason_hst_start(intSelected_stop_reason_history), stop_reason_hst_stopp(intSelected_stop_reason_history)) < 3 Then

                    MsgBox(tlFensavo.Tl(92) & " " & LCase(tlFensavo.Tl(1572)) & " 3 " & tlFensavo.Tl(1623) & " " & tlFensavo.Tl(1629) & vbNewLine & tlFensavo.Tl(727) & " " & LCase(tlFensavo.Tl(92)) & " " & tlFensavo.Tl(1630) & " " & DateDiff(DateInterval.Second, stop_reason_hst_start(intSelected_stop_reason_history), stop_reason_hst_stopp(intSelected_stop_reason_history)) & " " & LCase(tlFensavo.Tl(927)), vbInformation, StrApp)
                    Exit Sub

                End If

                ' company_id is assigned before this call so the split form has it when it opens.
                ' The machine stop category, generic stop code and description, and the group flag
                ' come from form-level state.
                frmetouch_frmSplit_stop_reason.show_input_form(stop_reason_stop(intSelected_stop_reason_history), stop_reason_hst_machine(intSelected_stop_reason_history), strMachine_stop_category, StrApp, stop_reason_stop_code(intSelected_stop_reason_history), stop_reason_hst_start(intSelected_stop_reason_history), stop_reason_hst_stopp(intSelected_stop_reason_history), gen_stop_code, gen_stop_description, bolStopreason_by_group)

            Else

                MsgBox(tlFensavo.Tl(1569), MsgBoxStyle.OkOnly, "Fensavo - eTouch")

            End If

        Catch ex As Exception
            logg("Errors occurred in btnStop_reason_history_split_stop_reason_Click, message : " & ex.Message)

        Finally
            back_to_main_tab.Enabled = True

        End Try

    End Sub

    ''' <summary>
    ''' Returns the zero-based position of the first row whose "selected" is "1", treating DBNull as
    ''' "0". Only the first match is returned, even if several rows are marked.
    ''' </summary>
    Public Function get_selected_stop_to_split() As Integer

        Dim rowcount As Integer = 0

        Try

            If ds_is_valid(dsStop_reason) Then

                For Each dr As DataRow In dsStop_reason.Tables(0).Rows
                    If IIf(IsDBNull(dr("selected")), "0", dr("selected")) = "1" Then
                        Return rowcount
                    End If

                    rowcount = rowcount + 1
                Next

            Else

                ' An invalid dataset gives -1.
                Return -1
            End If
            ' The loop ran to the end without returning, so rowcount equals the row count and
            ' means "none selected". Example: 3 unmarked rows end with rowcount 3, which becomes
            ' -1. An empty table (0 = 0) also gives -1.
            If dsStop_reason.Tables(0).Rows.Count = rowcount Then
                rowcount = -1
            End If


        Catch ex As Exception
            logg("Errors occurred in get_selected_stop_to_split, message : " & ex.Message)
            ' A failure also gives -1.
            rowcount = -1
        End Try

        Return rowcount

    End Function

    ''' <summary>
    ''' Puts the form into history-list mode and hides the detail labels of a single stop. It then
    ''' empties the list, fetches the extended history for the given alternative interval, repaints
    ''' the panels and optionally brings the history tab to the front. Errors are logged and not
    ''' rethrown.
    ''' </summary>
    Public Sub reload_stop_reason_history(Optional strAlternate_interval As stop_reason_history_alternative_interval = stop_reason_history_alternative_interval.none, Optional skip_tab_select As Boolean = False)

        Try

            ' These flags mark history viewing and editing as active and ongoing-stop editing as
            ' off. Other handlers on the form read them to decide what the shared controls act on.
            bolHistory_list = True
            bolStop_reason_history_edit = True
            bolEdit_ongoing_stop = False
            bolHistory = True
            lblStop_reason_desc_start.Visible = False
            lblStop_reason_desc_stopp.Visible = False
            lblStop_reason_desc_time.Visible = False
            lblStop_reason_description.Visible = False
            lblStop_reason_description_caption.Visible = False
            ' The header is built from translated text ids. The special function 92 variant only
            ' adds a "/ ..." suffix to the same base text.
            If special_function92_status = "active" Then
                lblStop_reason_history.Text = tlFensavo.Tl(614) & " " & LCase(tlFensavo.Tl(612)) & " - " & tlFensavo.Tl(1600) & " / " & tlFensavo.Tl(1255)
            Else
                lblStop_reason_history.Text = tlFensavo.Tl(614) & " " & LCase(tlFensavo.Tl(612)) & " - " & tlFensavo.Tl(1600)
            End If

            ' Emptying comes before the fetch, and painting after it.
            ' paint_panel_background_from_ds reads dsStop_reason, so the panels show the rows just
            ' loaded.
            empty_stop_reason_history()

            get_extended_stop_reason_history(True, strAlternate_interval)

            paint_panel_background_from_ds()

            Application.DoEvents()
            ' skip_tab_select lets a caller refresh the data without changing the visible tab.
            If Not skip_tab_select Then
                tabeTouch.SelectTab(tabpStop_reason_history)
            End If
        Catch ex As Exception
            logg("Errors occurred in reload_stop_reason_history, message : " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Switches the stop-reason statistics view to scrap statistics. It clears the other view-mode
    ''' flags, turns off the pareto view and restarts timers and buttons, then shows the statistics
    ''' tab.
    ''' </summary>
    Private Sub statistics_menu_scrap_Click(sender As Object, e As EventArgs) Handles statistics_menu_scrap.Click

        Me.strStop_reason_statistics_content = "scrap statistics"

        Try

            ' The pareto chart is disposed, not hidden, and its toggle is unchecked and disabled
            ' so it cannot be switched back on in scrap mode.
            chStop_reason_pareto_chart.Dispose()
            chkbtnStat_stop_reason_pareto.Checked = False
            chkbtnStat_stop_reason_pareto.Enabled = False
            Me.bolPallet = False
            Me.bolEnter_scrap = False
            Me.bolScrap_history = False
            Me.bolHistory = False
            Me.chStop_reason.Visible = False
            Me.back_to_main_tab.Enabled = False
            ' Setting Enabled to False and then True on a WinForms timer restarts its interval, so
            ' tmrControl's next tick comes a full interval after this click.
            Me.tmrControl.Enabled = False
            Me.tmrControl.Enabled = True
            Me.bolStopreason_by_group_show = False
            ' The order button is disabled and at once re-enabled, which leaves it enabled
            ' whatever its earlier state.
            Me.btnStat_stop_reason_order.Enabled = False
            Me.btnStat_stop_reason_order.Enabled = True
            Me.lblStat_stop_reason.Text = tlFensavo.Tl(2606)

        Catch ex As Exception
            logg("Errors occurred in statistics_menu_scrap_Click, message : " & ex.Message)

        Finally
            Me.back_to_main_tab.Enabled = True

        End Try

        ' The tab switch and disabling the overview timer sit outside the Try. They run even after
        ' a logged error, but an exception here is not caught by this handler.
        Me.tabeTouch.SelectTab(Me.tabpStatistics_stop_reason)

        tmrUpdate_overview.Enabled = False

    End Sub

#End Region

End Class
