' Shows the materials and texts of the current card on the SF129 panel, and handles several
' toolbar buttons, dialogs and layout switches of the machine terminal form. The card number comes
' from the last selection or from the running-order arrays r_cardno and r_porder. Materials and
' texts are fetched through objws, and update_sf129_texts runs reload_sf129_material_grid before
' it builds the text label. The label font is kept per machine under "SF129_font_" keys:
' btnSF129_config_Click writes them and set_SF129_font reads them back. Almost every web call
' passes the shared company id and key, and failures are written with logg instead of being
' raised.
#Region "Imports"

Imports System.ComponentModel
#End Region

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Replaced on each reload_sf129_material_grid call that reaches the web service; its first
    ''' table becomes the material grid's data source.
    ''' </summary>
    Public dsSF129_materials As DataSet
    ''' <summary>
    ''' Holds whether the SF137 layout is marked active and which machine setup_SF137 saw last, so
    ''' repeated calls can skip layout work.
    ''' </summary>
    Dim SF137_previous_machine As SF137_previous_machine_state
    ''' <summary>
    ''' These four status strings are each compared with "active" when frmSF132 is opened, and each
    ''' result becomes one of its four Boolean constructor arguments, in the order 329, 334, 335,
    ''' 338.
    ''' </summary>
    Private special_function329_status As String
    Private special_function334_status As String
    Private special_function335_status As String
    Private special_function338_status As String

    ''' <summary>
    ''' Picks a card and binds its work-order materials to the grid. The last selected card comes
    ''' first. Without one, it uses the card of the selected running slot when selected_running is
    ''' above 0, or else slot 1 when is_order_running reports an order. If no card is found it
    ''' returns early, and the grid stays empty because the data source was cleared first.
    ''' </summary>
    Private Sub reload_sf129_material_grid()
        Dim strCard As String = ""
        Try
            ' Cleared first so that a failed or empty lookup does not leave materials of an
            ' earlier card on screen.
            ucSF129_materials_etouch.data_source = Nothing
            If strLast_card_no_selected = "" Then
                If Not IsNothing(r_cardno) Then
                    If selected_running > 0 Then
                        strCard = r_cardno(selected_running)
                    Else
                        If is_order_running() Then
                            strCard = r_cardno(1)
                        End If
                    End If
                End If
            Else
                strCard = strLast_card_no_selected
            End If
            If strCard = "" Then
                strCard = strLast_card_no_selected
            End If
            If strCard = "" Then Return
            ' The ERP connection type picks the web method. "1" uses the 2_5 call. "3" uses the
            ' 15_2_161 call, which also gets the last selected work order and operation. "0" and
            ' any other value use the 3_0 call.
            If strErp_connection_type = "1" Then
                dsSF129_materials = objws.fensavo_get_work_order_materials_2_5(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strCard))
            ElseIf strErp_connection_type = "0" Then
                dsSF129_materials = objws.fensavo_get_work_order_materials_3_0(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strCard))
            ElseIf strErp_connection_type = "3" Then
                dsSF129_materials = objws.fensavo_get_work_order_materials_15_2_161(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strCard), Trim(strLast_wo_selected), Trim(strErp_connection_type), Trim(strLast_op_selected))
            Else
                dsSF129_materials = objws.fensavo_get_work_order_materials_3_0(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strCard))
            End If
            ' Only a valid DataSet is bound. Translation and the saved XML layout are applied
            ' after binding, so they act on the newly bound table.
            If ds_is_valid(dsSF129_materials) Then
                ucSF129_materials_etouch.data_source = dsSF129_materials.Tables(0)
                ucSF129_materials_etouch.translate()
                ucSF129_materials_etouch.restore_xml_settings(True)
            Else
                ucSF129_materials_etouch.data_source = Nothing
            End If
        Catch ex As Exception
            logg("Errors occurred in reload_sf129_material_grid, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Places the SF129 panel over the incoming orders box, refreshes the material grid, then
    ''' collects texts for each non-empty card in r_cardno. Each text row ends with a line break,
    ''' and each card that returned text is followed by a blank line and "-----". For example, card
    ''' A with rows x and y and card B with no rows give x, y, a blank line and "-----".
    ''' </summary>
    Private Sub update_sf129_texts()
        Dim strFull_text, strCurrent_text As String
        Try
            ' Takes the position of gpbOrder_coming_torders so that, once brought to front, the
            ' panel covers that box.
            gpbSF129.Location = gpbOrder_coming_torders.Location
            gpbSF129.BringToFront()
            reload_sf129_material_grid()
            If Not IsNothing(r_cardno) Then
                For Each strCard As String In r_cardno
                    Dim dsText As New DataSet
                    If strCard <> "" Then
                        strCurrent_text = ""
                        dsText = objws.fensavo_get_SF129_texts(StrCompany_id, StrCompany_key, strCard)
                        If ds_is_valid(dsText) Then
                            For Each dtRow As DataRow In dsText.Tables(0).Rows
                                strCurrent_text &= dtRow(0).ToString & vbCrLf
                            Next
                        End If
                        If strCurrent_text <> "" Then
                            strFull_text &= strCurrent_text & vbCrLf & "-----" & vbCrLf
                        End If
                    End If
                Next
            End If
            ' An unassigned strFull_text counts as empty here, because Trim and Len treat Nothing
            ' as an empty string. Blanking the label on empty text removes texts left from an
            ' earlier card.
            If Len(Trim(strFull_text)) > 0 Then
                lblSF129_text.Text = strFull_text
                set_SF129_font()
            Else
                lblSF129_text.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in update_sf128_texts, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the label font from the per-machine multitable values written by
    ''' btnSF129_config_Click. A missing font name falls back to the system default font. A missing
    ''' or non-numeric size gives 20 points, so "14" gives 14 and "abc" gives 20. A style flag is on
    ''' only when its stored text equals "TRUE" in any letter case.
    ''' </summary>
    Private Sub set_SF129_font()
        Dim strFontSize As String
        Try
            Dim strFont As String = get_multitable_value("SF129_font_" & strMachine_id, "font_name")
            If strFont = "" Then strFont = System.Drawing.SystemFonts.DefaultFont.SystemFontName
            Dim boolBold As Boolean
            If UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_bold")) = "TRUE" Then boolBold = True Else boolBold = False
            Dim boolUnderline As Boolean
            If UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_underline")) = "TRUE" Then boolUnderline = True Else boolUnderline = False
            Dim boolItalic As Boolean
            If UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_italic")) = "TRUE" Then boolItalic = True Else boolItalic = False
            strFontSize = UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_size"))
            Dim fSize As Double
            If strFontSize <> "" Then
                If IsNumeric(strFontSize) Then fSize = CDbl(strFontSize) Else fSize = CDbl(20)
            Else
                fSize = 20
            End If
            ' fntStyle starts as Regular, which is zero. Bold is assigned and the other flags are
            ' ORed in, so bold plus italic gives Bold Or Italic.
            Dim fntStyle As System.Drawing.FontStyle
            If boolBold Then fntStyle = System.Drawing.FontStyle.Bold
            If boolUnderline Then fntStyle = fntStyle Or System.Drawing.FontStyle.Underline
            If boolItalic Then fntStyle = fntStyle Or System.Drawing.FontStyle.Italic
            Dim fntBase As New System.Drawing.Font(strFont, CSng(fSize), fntStyle)
            lblSF129_text.Font = fntBase
        Catch ex As Exception
            logg("Errors occurred in set_SF129_font, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when r_porder exists and its upper bound is above 0. A one-element array
    ''' (upper bound 0) counts as no running order. An empty array (upper bound -1) falls through to
    ''' False, and so does any logged error.
    ''' </summary>
    Public Function is_order_running() As Boolean
        Try
            If IsNothing(r_porder) Then Return False
            If UBound(r_porder) = 0 Then Return False
            If UBound(r_porder) > 0 Then Return True
        Catch ex As Exception
            logg("Errors occurred in is_order_running, message : " & ex.Message)
        End Try
        Return False
    End Function
    Private Sub btnSF129_hide_Click(sender As Object, e As EventArgs) Handles btnSF129_hide.Click
        Try
            hide_sf129_dashboard()
        Catch ex As Exception
            logg("Errors occurred in btnSF129_hide_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Hides the panel and moves it behind the other controls of its container.
    ''' </summary>
    Private Sub hide_sf129_dashboard()
        Try
            gpbSF129.Visible = False
            gpbSF129.SendToBack()
            tmrSF129.Enabled = False
        Catch ex As Exception
            logg("Errors occurred in hide_sf129_dashboard, message : " & ex.Message)
        End Try
        tmrSF129.Enabled = True
    End Sub
    ''' <summary>
    ''' Each font property is saved under the key that set_SF129_font reads, so the choice survives
    ''' the next text refresh. The label gets the new font at once, without a reload.
    ''' </summary>
    Private Sub btnSF129_config_Click(sender As Object, e As EventArgs) Handles btnSF129_config.Click
        Dim fntSF129 As New System.Windows.Forms.FontDialog
        Try
            If fntSF129.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso Not IsNothing(fntSF129) Then
                objws.fensavo_set_multitable_value(StrCompany_id, StrCompany_key, "SF129_font_" & strMachine_id, "font_name", fntSF129.Font.Name, "")
                objws.fensavo_set_multitable_value(StrCompany_id, StrCompany_key, "SF129_font_" & strMachine_id, "font_size", fntSF129.Font.Size, "")
                objws.fensavo_set_multitable_value(StrCompany_id, StrCompany_key, "SF129_font_" & strMachine_id, "font_bold", fntSF129.Font.Bold, "")
                objws.fensavo_set_multitable_value(StrCompany_id, StrCompany_key, "SF129_font_" & strMachine_id, "font_italic", fntSF129.Font.Italic, "")
                objws.fensavo_set_multitable_value(StrCompany_id, StrCompany_key, "SF129_font_" & strMachine_id, "font_underline", fntSF129.Font.Underline, "")
                lblSF129_text.Font = fntSF129.Font
            End If
        Catch ex As Exception
            logg("Errors occurred in btnSF129_config_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stops the bring-to-front timer while the modal dialog is open. Finally restarts it, so it
    ''' runs again even if the dialog or the logging throws. If r_porder has no elements, a
    ''' translated message is shown instead of the dialog.
    ''' </summary>
    Private Sub tsbtnSF132_Click(sender As Object, e As EventArgs) Handles tsbtnSF132.Click
        tmrBring_to_front.Enabled = False
        Try
            If Not IsNothing(r_porder) AndAlso r_porder.Length > 0 Then
                logg("frmeTouch : Calling frmSF132 using Company_ID [" & StrCompany_id & "], special_function329_status [" & special_function329_status.ToString & "], special_function334_status [" & special_function334_status.ToString & "] and special_function335_status [" & special_function335_status.ToString & "]")
                Dim fSF132 As New frmSF132(IIf(special_function329_status = "active", True, False), IIf(special_function334_status = "active", True, False), IIf(special_function335_status = "active", True, False), IIf(special_function338_status = "active", True, False))
                fSF132.ShowDialog()
                ' Disposed explicitly, because a form shown with ShowDialog is not disposed when
                ' it closes.
                fSF132.Dispose()
            Else
                show_three_second_message(tlFensavo.Tl(6444), Me.ParentForm, Nothing, 6)
            End If
        Catch ex As Exception
            logg("Errors occurred in tsbtnSF131_Click, message : " & ex.Message)
        Finally
            tmrBring_to_front.Enabled = True
        End Try
    End Sub
    Private Sub tsbtnSF121_sep_Click(sender As Object, e As EventArgs) Handles tsbtnSF121_sep.Click
    End Sub
    ''' <summary>
    ''' Only writes a log line. When the worker is busy it notes that, otherwise it logs that
    ''' collection was skipped. The tick does not start the background worker.
    ''' </summary>
    Private Sub tmreTouch_garbage_collector_Tick(sender As Object, e As EventArgs) Handles tmreTouch_garbage_collector.Tick
        Try
            If bgweTouch_garbage_collector.IsBusy Then
                Mem_logg("Could not invoke scheduled garbagecollecting, bgw was busy ...")
            Else
                logg("Skipped eTouch garbage-collection ...")
            End If
        Catch ex As Exception
            logg("Errors occurred in tmreTouch_garbage_collector_Tick, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and writes one memory-log message. When bolbgwLogging is set,
    ''' start and end lines are added around it.
    ''' </summary>
    Private Sub bgweTouch_garbage_collector_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgweTouch_garbage_collector.DoWork
        Dim sngTotalMem1 As Long = 0
        Dim sngTotalMem2 As Long = 0
        Dim sngTotalMem3 As Long = 0
        If bolbgwLogging Then logg("***bgweTouch_garbage_collector_DoWork, doWork, start")
        Try
            Mem_logg("Garbage collection is disabled when searching for crashes.")
        Catch ex As Exception
            Mem_logg("Failed getting memory usage in bgwGarbage_collector_DoWork")
        End Try
        If bolbgwLogging Then logg("***bgweTouch_garbage_collector_DoWork, doWork, donw")
    End Sub
    ''' <summary>
    ''' Runs after DoWork ends and deletes old memory logs; any exception is logged.
    ''' </summary>
    Private Sub bgweTouch_garbage_collector_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgweTouch_garbage_collector.RunWorkerCompleted
        Try
            delete_old_mem_logs()
        Catch ex As Exception
            logg("Errors occurred in bgweTouch_garbage_collector_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets up the etMaterials grid. A shared default settings file and a per-machine file are
    ''' used, and the default file is also given to usFensavo. The grid fills gpbMaterial from its
    ''' top-left corner and is anchored on all four sides, so it resizes with the group box. Saved
    ''' settings are restored before the green row marker is enabled.
    ''' </summary>
    Private Sub init_ucMaterials()
        Try
            ucMaterials.function_name = "etMaterials"
            ucMaterials.supress_eTouch_warning_logs = True
            ' The paths come from the process's current directory, not the executable folder, so
            ' starting the program from another directory changes where the XML files are read.
            ucMaterials.alternative_standard_settings_file = System.IO.Directory.GetCurrentDirectory & "\user_files\eTouch_XML\etMaterials_default.xml"
            ucMaterials.functionspecific_settings_file = System.IO.Directory.GetCurrentDirectory & "\user_files\eTouch_XML\etMaterials_" & strMachine_id & ".xml"
            usFensavo.Overview_xml_filename = ucMaterials.alternative_standard_settings_file
            ucMaterials.UseDeafultFont = False
            ucMaterials.forced_admin_rights = True
            ucMaterials.owner = strMachine_id
            ucMaterials.Size = gpbMaterial.Size
            ucMaterials.Visible = True
            ucMaterials.Parent = gpbMaterial
            ucMaterials.Location = New Point(0, 0)
            ucMaterials.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
            ucMaterials.restore_xml_settings(True)

            ucMaterials.enable_eTouch_green_row_marker()

            ' Multi-row selection is switched on only for these two company ids; for all others it
            ' is left as configured.
            If StrCompany_id = "5011" Or StrCompany_id = "1001" Then
                ucMaterials.select_multiple_rows(True)
                ucMaterials.eTouch_multiselect = True
            End If
            ucMaterials.Refresh()
            ' DoEvents lets pending window messages, such as painting, run so the refreshed grid
            ' is drawn before the caller continues.
            System.Windows.Forms.Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurred in init_ucMaterials, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes machine and company ids to the dialog before it is shown modally, then disposes it.
    ''' </summary>
    Private Sub tsbtn133_Click(sender As Object, e As EventArgs) Handles tsbtn133.Click
        Dim fSF133 As New frmSF133
        Try
            fSF133.machine_id = strMachine_id
            fSF133.company_id = StrCompany_id
            fSF133.ShowDialog()
            fSF133.Dispose()
        Catch ex As Exception
            logg("Errors occurred in tsbtn133_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Switches between the SF137 layout and the normal layout. "ACTIVE" sets a fixed window and
    ''' tab size, anchors the tab control and pictures without the right edge, and shows vwSF137.
    ''' "DISABLED" restores right anchoring and hides the view, but only when the layout is marked
    ''' active. Any other value only updates the remembered machine.
    ''' </summary>
    Private Sub setup_SF137(strConfig As String)
        Try
            Select Case UCase(strConfig)
                Case "ACTIVE"
                    ' Already marked active, so no layout work is done.
                    If SF137_previous_machine.bolActive Then Exit Select
                    Me.WindowState = FormWindowState.Normal
                    Me.Size = New Size(New Point(1063, 738))
                    tabeTouch.Location = New Point(156, 12)
                    tabeTouch.Size = New Size(New Point(894, 686))
                    tabeTouch.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom
                    picLogga.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                    picTop.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                    vwSF137.Visible = True
                    vwSF137.BringToFront()
                    ' bolActive is False here. It becomes True only when the machine differs from
                    ' the last call. On the same machine it stays False, so the next ACTIVE call
                    ' applies the layout again.
                    If strMachine_id = SF137_previous_machine.strPrevious_machine Then
                        Exit Select
                    Else
                        SF137_previous_machine.bolActive = True
                    End If
                Case "DISABLED"
                    If SF137_previous_machine.bolActive Then
                        tabeTouch.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
                        picLogga.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                        picTop.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
                        Me.WindowState = FormWindowState.Normal
                        Me.Size = New Size(New Point(1063, 738))
                        tabeTouch.Location = New Point(156, 12)
                        tabeTouch.Size = New Size(New Point(894, 686))
                        vwSF137.Visible = False
                        vwSF137.SendToBack()
                        ' bolActive is cleared only when the machine differs from the last call.
                        ' On the same machine it stays True, so a later DISABLED call repeats the
                        ' restore.
                        If strMachine_id = SF137_previous_machine.strPrevious_machine Then
                        Else
                            SF137_previous_machine.bolActive = False
                        End If
                    End If
            End Select
            ' Recorded after every branch, including the Exit Select paths, so the next call
            ' compares against this machine. Exceptions in this method are swallowed without
            ' logging.
            SF137_previous_machine.strPrevious_machine = strMachine_id
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves five buttons. Each sends its own Tag value as the UDP payload to the
    ''' collector IP. sender is typed Object, so Tag is resolved late-bound at run time.
    ''' </summary>
    Private Sub tsbtnSF138_Click(sender As Object, e As EventArgs) Handles tsbtnSF138_1.Click, tsbtnSF138_2.Click, tsbtnSF138_3.Click, tsbtnSF138_4.Click, tsbtnSF138_5.Click
        Try
            TCPServer.UDPSend(strIP_fensavo_collector, sender.tag)
        Catch ex As Exception
            logg("Errors occurred in tsbtnSF138_click, message : " & ex.Message)
        End Try
    End Sub
    Public Sub clear_sf99_variables()
        Try
            strSF99_selected_card = ""
            strSF99_selected_wo = ""
            strSF99_selected_part = ""
            strSF99_selected_part_description = ""
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, clear_sf99_variables, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' dtSF140_dates is replaced by the dialog's dtDates array however the dialog was closed,
    ''' because DialogResult is not checked.
    ''' </summary>
    Private Sub btnPallet_flag_dates_Click(sender As Object, e As EventArgs) Handles btnPallet_flag_dates.Click
        Try
            Array.Clear(dtSF140_dates, 0, UBound(dtSF140_dates) - 1)
            Dim fSF140 As New frmSF140
            fSF140.ShowDialog()
            dtSF140_dates = fSF140.dtDates
            fSF140.Dispose()
        Catch ex As Exception
            logg("Errors occurred in btnPallet_flag_dates_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns False only when the operator answers No to the warning that reported plus new
    ''' quantity exceeds the original planned quantity. Every other path returns True, including
    ''' errors and missing SF113 data. Example: planned 100, already reported 80, entering 30 gives
    ''' 110, which is above 100, so the question appears; entering 20 gives 100, so no question
    ''' appears.
    ''' </summary>
    Private Function check_SF113_previous_reportings(bolReport_good_qty As Boolean, strCard_no As String) As Boolean
        Try
            Dim dsSF113 As New DataSet
            Dim dblReported_qty As Double = 0
            Dim dblOriginal_planned_qty As Double = 0
            Dim dblCurrent_planned_qty As Double = 0
            dsSF113 = objws.fensavo_get_SF113_data_fensavo(StrCompany_id, StrCompany_key, strCard_no)
            If ds_is_valid(dsSF113) Then
                ' Only the first row of the first table is read, and DBNull values count as 0.
                dblOriginal_planned_qty = IIf(IsDBNull(dsSF113.Tables(0).Rows(0).Item("fore_too_antal_av")), 0, dsSF113.Tables(0).Rows(0).Item("fore_too_antal_av"))
                dblReported_qty = IIf(IsDBNull(dsSF113.Tables(0).Rows(0).Item("produced_op_qty")), 0, dsSF113.Tables(0).Rows(0).Item("produced_op_qty"))
                ' The quantity comes from the good-quantity box for a good-quantity report,
                ' otherwise from the pallet-flag box.
                If bolReport_good_qty Then
                    ' CDbl reads with the current culture. Replacing "." by the culture's decimal
                    ' separator lets "12.5" parse as 12.5 in any culture. Text that is not numeric
                    ' counts as 0.
                    dblCurrent_planned_qty = IIf(IsNumeric(txtGood_qty_number.Text), CDbl(txtGood_qty_number.Text.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)), 0)
                Else
                    dblCurrent_planned_qty = IIf(IsNumeric(txtPallet_flag_good_qty.Text), CDbl(txtPallet_flag_good_qty.Text.Replace(".", System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)), 0)
                End If
                ' Nothing is checked before the first reporting: with 0 reported, the operator is
                ' not asked.
                If dblReported_qty > 0 Then
                    ' A null planned quantity skips the question, even though it was read as 0
                    ' above.
                    If dblOriginal_planned_qty < dblReported_qty + dblCurrent_planned_qty And Not IsDBNull(dsSF113.Tables(0).Rows(0).Item("fore_too_antal_av")) Then
                        If MsgBox(tlFensavo.Tl(2640) & " (" & Math.Round(dblReported_qty + dblCurrent_planned_qty, 2) & ") " & tlFensavo.Tl(2641) & " (" & Math.Round(dblOriginal_planned_qty, 2) & ") " & vbCrLf & tlFensavo.Tl(2642), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Fensavo - eTouch") = MsgBoxResult.No Then
                            ' On No, the box that supplied the quantity is focused and emptied so
                            ' the operator can enter a new value.
                            If bolReport_good_qty Then
                                txtGood_qty_number.Focus()
                                txtGood_qty_number.Text = ""
                            Else
                                txtPallet_flag_good_qty.Focus()
                                txtPallet_flag_good_qty.Text = ""
                            End If
                            Return False
                        End If
                    End If
                End If
            Else
                ' Without SF113 data a warning is shown, and the function still returns True.
                MsgBox(tlFensavo.Tl(1767) & " " & scrap_card & tlFensavo.Tl(3138), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            End If
        Catch ex As Exception
            logg("Errors occurred in check_SF113_previous_reportings, message : " & ex.Message)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Counts the rows of the SF166 material list for p_order_no, passing -1 when p_order_no is
    ''' Nothing. Returns 0 when intRunningorders is not above 0, when the DataSet is not valid, or
    ''' when the call fails.
    ''' </summary>
    Private Function get_SF171_material_bundle_count() As Integer
        Dim intMaterials As Integer = 0
        Dim dsMaterials As New DataSet
        Try
            If intRunningorders > 0 Then
                dsMaterials = objws.fensavo_get_SF166_material_list(StrCompany_id, StrCompany_key, CInt(strErp_connection_type), CInt(IIf(IsNothing(p_order_no), -1, p_order_no)))
                If ds_is_valid(dsMaterials) Then
                    intMaterials = dsMaterials.Tables(0).Rows.Count
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in get_SF171_material_bundle_count, message : " & ex.Message)
        End Try
        Return intMaterials
    End Function
End Class
