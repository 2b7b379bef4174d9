' Sets the display text of this form's menus, toolbar buttons, group boxes, labels and buttons,
' first letting objSF336 run its own translate_form step when that object exists. Most captions
' are the value of tlFensavo.Tl for a fixed integer, sometimes joined with literals, spaces,
' slashes, colons, vbCrLf or LCase, and a few are fixed literals. Three shared fields shape the
' result: strAlternate_qty_report_heading picks the good-quantity heading and font,
' special_function13_status picks the pallet print caption, and strPallet_flag_printer is embedded
' in a button caption. Each call reassigns the same captions from current values, and
' Application.DoEvents runs at the end whether or not an exception was logged.
Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs two separately protected stages: the objSF336 step, then the long run of caption
    ''' assignments. Each stage has its own Try block, so a failure in the first never prevents the
    ''' second. The second stage has only one handler, so its first exception ends all assignments
    ''' after that point, while captions already assigned keep their new text.
    ''' </summary>
    Private Sub translate_form_eTouch()
        Try
            ' The null check lets this run before objSF336 exists; in that case the step is
            ' skipped and only this form's own controls are given text.
            If objSF336 IsNot Nothing Then
                ' Any exception from this call is caught by the empty handler below and dropped
                ' without being logged, so the caption stage that follows still runs.
                objSF336.translate_form()
            End If
        Catch ex As Exception

        End Try

        ' Every assignment below shares this single handler, so order matters. If a Tl call or a
        ' control access throws, every control after it keeps its previous text, and the one log
        ' entry carries only the exception message.
        Try
            ' Most lines follow one pattern: the value tlFensavo.Tl returns for a fixed integer is
            ' assigned to a control's Text. Several controls share a number, so they always show
            ' identical text; for example, 4731 feeds both tsbtnResume_setup and
            ' other_menu_continue_first_piece.
            tsmiSF374.Text = tlFensavo.Tl(2971)
            ' Set to an empty string rather than a Tl value, so each call discards whatever text
            ' the box held before.
            txtSF71.Text = ""
            btn100_analysis_from_grid.Text = tlFensavo.Tl(6606)
            tsbtnSF336.Text = tlFensavo.Tl(6474)
            tsbtnProcess_data_live.Text = tlFensavo.Tl(3539)
            tsbtnSF285_pallet_flag.Text = tlFensavo.Tl(2723)
            tsbtnSF270.Text = tlFensavo.Tl(8)
            tsbtnSF213.Text = tlFensavo.Tl(4737)
            tsbtnInfo_page.Text = tlFensavo.Tl(4828)
            tsbtnResume_setup.Text = tlFensavo.Tl(4731)
            p_order_menu.Text = tlFensavo.Tl(586)
            stop_reason_menu.Text = tlFensavo.Tl(423)
            functions_menu.Text = tlFensavo.Tl(20)
            good_qty_menu.Text = tlFensavo.Tl(588)
            scrap_menu.Text = tlFensavo.Tl(65)
            consumption_tool_menu.Text = tlFensavo.Tl(704)
            machine_list_menu.Text = tlFensavo.Tl(587)
            material_menu.Text = tlFensavo.Tl(699)
            print_menu.Text = tlFensavo.Tl(426)
            print_menu_card.Text = tlFensavo.Tl(945)
            print_menu_pallet_flag.Text = tlFensavo.Tl(895)
            print_menu_operation_card.Text = tlFensavo.Tl(1269)
            print_menu_label.Text = tlFensavo.Tl(1268)
            document_menu.Text = tlFensavo.Tl(871)
            batch_menu.Text = tlFensavo.Tl(944)
            statistics_menu.Text = tlFensavo.Tl(446)
            statistics_menu_order.Text = tlFensavo.Tl(24)
            statistics_menu_stop_reason.Text = tlFensavo.Tl(423)
            statistics_menu_follow_up.Text = tlFensavo.Tl(671)
            statistics_menu_OEE_10_week.Text = tlFensavo.Tl(599)
            overview_menu.Text = tlFensavo.Tl(3)
            activities_menu.Text = tlFensavo.Tl(289)
            notes_menu.Text = tlFensavo.Tl(115)
            my_day_menu.Text = tlFensavo.Tl(1113)
            friend_menu.Text = tlFensavo.Tl(1182)
            other_menu.Text = tlFensavo.Tl(572)
            other_menu_good_qty.Text = tlFensavo.Tl(588)
            SF1_menu.Text = tlFensavo.Tl(946)
            SF2_menu.Text = tlFensavo.Tl(947)
            other_menu_continue_first_piece.Text = tlFensavo.Tl(4731)
            other_menu_man_setup_time.Text = tlFensavo.Tl(950)
            other_menu_reset_cycle.Text = tlFensavo.Tl(948)
            other_menu_own_qty_is_0.Text = tlFensavo.Tl(2489)
            other_menu_choose_production_variant.Text = tlFensavo.Tl(2490)
            other_menu_show_order.Text = tlFensavo.Tl(1270)
            other_menu_quality.Text = tlFensavo.Tl(1271)
            other_menu_Product_question.Text = tlFensavo.Tl(1344)
            other_menu_SF153_machine.Text = tlFensavo.Tl(3441)
            other_menu_SF153_part.Text = tlFensavo.Tl(3549)
            tsmiSF291.Text = tlFensavo.Tl(6102)
            tsmiChange_manning.Text = tlFensavo.Tl(4071)
            other_menu_SF176_exceptions_calendar.Text = tlFensavo.Tl(18)
            ' Reuses 4071, the number given to tsmiChange_manning just above, so these two menu
            ' items always read the same.
            other_menu_SF175.Text = tlFensavo.Tl(4071)
            other_menu_SF184.Text = tlFensavo.Tl(4240)
            tsbtnInternal_activities.Text = tlFensavo.Tl(4333)
            tsbtnQuick_reports.Text = tlFensavo.Tl(3830)
            tsbtnSF307.Text = tlFensavo.Tl(6220)
            article_question_menu.Text = tlFensavo.Tl(1344)
            barCode_verification_menu.Text = tlFensavo.Tl(1359)
            gpbCVT.Text = tlFensavo.Tl(646)
            ' Shares 2723 with tsbtnSF285_pallet_flag, so the two toolbar buttons carry identical
            ' captions.
            tsbtnSF121.Text = tlFensavo.Tl(2723)
            tsbtnSF123.Text = tlFensavo.Tl(2775)
            tsbtnSF132.Text = tlFensavo.Tl(2954)
            tsbtn133.Text = tlFensavo.Tl(2969)
            tsbtnShow_tool_list.Text = tlFensavo.Tl(3315)
            tsbtnPerformance_deviations.Text = tlFensavo.Tl(5068)
            tsddbtnMachine_note.Text = tlFensavo.Tl(4428)
            ' The five machine note items take consecutive numbers in order, so item n gets
            ' Tl(5144 + n). For example, tsmiMachine_note3 gets Tl(5147).
            tsmiMachine_note1.Text = tlFensavo.Tl(5145)
            tsmiMachine_note2.Text = tlFensavo.Tl(5146)
            tsmiMachine_note3.Text = tlFensavo.Tl(5147)
            tsmiMachine_note4.Text = tlFensavo.Tl(5148)
            tsmiMachine_note5.Text = tlFensavo.Tl(5149)
            tsbtnSF259_material_receipt.Text = tlFensavo.Tl(5514)
            print_menu_Reprint_pallet_flag.Text = tlFensavo.Tl(6194)

            lblHead1.Text = tlFensavo.Tl(573)
            lblHead2.Text = tlFensavo.Tl(574)
            tsbtnActivity_list.Text = tlFensavo.Tl(3513)
            lblRO_config_info.Text = tlFensavo.Tl(6329)
            lblPO_config_info.Text = tlFensavo.Tl(6330)
            lblOrder.Text = tlFensavo.Tl(586)
            ' Two values are joined with a single space. If Tl(590) is empty, the caption starts
            ' with a space followed by the Tl(586) text.
            gpbOrder_coming_torders.Text = tlFensavo.Tl(590) & " " & tlFensavo.Tl(586)
            gpbOrder_machine_eff.Text = tlFensavo.Tl(3109)
            tsbtnMachine_counter.Text = tlFensavo.Tl(1584)
            tsbtnShow_live_process_data.Text = tlFensavo.Tl(1658)
            tsbtnSlidedisplay.Text = tlFensavo.Tl(4789)
            print_menu_consumption_tool_report.Text = tlFensavo.Tl(841)
            print_menu_show_operation.Text = tlFensavo.Tl(4650)  '"Visa operation"

            'Overview order data
            gpbOPE_this_shift.Text = tlFensavo.Tl(4986)
            ' Together with gpbOPE_this_shift above, six period boxes take consecutive numbers
            ' 4986 to 4991 in the order this shift, this week, previous shift, today, yesterday,
            ' previous week. The pairing therefore follows control names, not screen order.
            gpbOPE_this_week.Text = tlFensavo.Tl(4987)
            gpbOPE_previous_shift.Text = tlFensavo.Tl(4988)
            gpbOPE_today.Text = tlFensavo.Tl(4989)
            gpbOPE_yesterday.Text = tlFensavo.Tl(4990)
            gpbOPE_previous_week.Text = tlFensavo.Tl(4991)

            ' Uses the same 597 as gpbOrder_stop_reason below, so both stop reason boxes share one
            ' caption.
            gpbOPE_order_stop_reason.Text = tlFensavo.Tl(597)


            gpbOrder_Muo.Text = tlFensavo.Tl(1711)
            ' Tl(447) is appended after a space here and after Tl(599) on gpbOrder_TAK_today. It
            ' also stands alone on btnStat_stop_reason_today.
            gpbOrder_number_today.Text = tlFensavo.Tl(80) & " " & tlFensavo.Tl(447)
            gpbOrder_plan_ctime.Text = tlFensavo.Tl(648)
            ' The literal " % " is appended with a space on both sides, so a value "X" becomes "X
            ' % " including the trailing space.
            gpbOrder_prod_no_procent.Text = tlFensavo.Tl(2709) & " % "
            gpbOrder_prod_order.Text = tlFensavo.Tl(6321)
            gpbOrder_ready.Text = tlFensavo.Tl(593)
            gpbOrder_real_ctime.Text = tlFensavo.Tl(594)
            ' Unlike most joins here, no space is inserted and LCase lowers the second part. With
            ' Tl(609) = "A" and Tl(27) = "Bc" the caption becomes "Abc".
            gpbOrder_rest_time.Text = tlFensavo.Tl(609) & LCase(tlFensavo.Tl(27))
            btnStart_order_by_search_RO.Text = tlFensavo.Tl(3378)
            gpbOrder_running_torder.Text = tlFensavo.Tl(1195)
            gpbOrder_scrap.Text = tlFensavo.Tl(596)
            gpbOrder_stop_reason.Text = tlFensavo.Tl(597)
            gpbOrder_stop_today.Text = tlFensavo.Tl(83)
            gpbOrder_suo.Text = tlFensavo.Tl(598)
            gpbOrder_TAK_today.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(447)
            gpbOrder_used_time.Text = tlFensavo.Tl(600)
            gbpOrder_machine_status.Text = tlFensavo.Tl(1280)
            gbpDepartment.Text = tlFensavo.Tl(2)

            lblOrder_coming_goods.Text = tlFensavo.Tl(651)
            lblOrder_coming_part.Text = tlFensavo.Tl(604)
            ' vbCrLf breaks the caption onto two lines, Tl(605) above Tl(608). The next label and
            ' lblOrder_running_plan use the same two-line form.
            lblOrder_coming_plan.Text = tlFensavo.Tl(605) & vbCrLf & tlFensavo.Tl(608)
            lblOrder_coming_plan_start.Text = tlFensavo.Tl(606) & vbCrLf & tlFensavo.Tl(602)
            ' The slash joins the two values with no spaces, so "A" and "B" give "A/B".
            ' lblOrder_running_torder below uses the same pair.
            lblOrder_coming_torder.Text = tlFensavo.Tl(610) & "/" & tlFensavo.Tl(1278)
            lblOrder_coming_rapp.Text = tlFensavo.Tl(1279)
            ' A fixed "M" is used, so this heading does not change with any Tl value.
            lblOrder_coming_material_control.Text = "M"
            lblOrder_running_part.Text = tlFensavo.Tl(604)
            lblOrder_running_plan.Text = tlFensavo.Tl(605) & vbCrLf & tlFensavo.Tl(608)
            lblOrder_running_prod.Text = tlFensavo.Tl(1279)
            lblOrder_running_rest.Text = tlFensavo.Tl(609)
            lblOrder_running_scrap.Text = tlFensavo.Tl(596)
            lblOrder_running_torder.Text = tlFensavo.Tl(610) & "/" & tlFensavo.Tl(1278)
            stop_torder.Text = tlFensavo.Tl(495)
            start_torder.Text = tlFensavo.Tl(611)

            btnManual_machine_stop_time.Text = tlFensavo.Tl(463)
            btnManual_machine_run_time.Text = tlFensavo.Tl(951)
            btnStart_order_parts.Text = tlFensavo.Tl(952)
            tsbtnSF144.Text = tlFensavo.Tl(3311)
            tsbtnSF241.Text = tlFensavo.Tl(5008)


            ' IIf evaluates all of its arguments before choosing, so Tl(3328) is called twice on
            ' every run. An empty result, which in VB comparison also covers Nothing, shows the
            ' literal "Alternative ws address". IIf returns Object, which is converted to String
            ' on assignment.
            lblLogin_alternative_webservice.Text = IIf(tlFensavo.Tl(3328) = "", "Alternative ws address", tlFensavo.Tl(3328))

            gpbSettings_download.Text = tlFensavo.Tl(584)
            ' The group box always takes Tl(5), even when it is empty. btnLogin, just below, takes
            ' the same value only when it is non-empty.
            gpbSettings_login.Text = tlFensavo.Tl(5)
            gpbSettings_startfile.Text = tlFensavo.Tl(953)

            ' These three buttons are overwritten only when the value is non-empty. IsNullOrEmpty
            ' treats Nothing and "" alike, so a missing entry leaves the existing button text
            ' instead of a blank button.
            If Not String.IsNullOrEmpty(tlFensavo.Tl(5)) Then btnLogin.Text = tlFensavo.Tl(5)
            ' Both parts must be non-empty before the joined caption is used. With Tl(584) = "A"
            ' and Tl(585) = "", the button keeps its previous text. And does not short-circuit, so
            ' both checks always run.
            If Not String.IsNullOrEmpty(tlFensavo.Tl(584)) And Not String.IsNullOrEmpty(tlFensavo.Tl(585)) Then btnDownload_new_version.Text = tlFensavo.Tl(584) & " " & tlFensavo.Tl(585)
            If Not String.IsNullOrEmpty(tlFensavo.Tl(672)) Then btnDelete_start_ini.Text = tlFensavo.Tl(672)

            chkExtended_logging_enabled.Text = tlFensavo.Tl(3510)

            lblScrap.Text = tlFensavo.Tl(65)
            lblScrap_list.Text = tlFensavo.Tl(613)
            lblScrap_qty.Text = tlFensavo.Tl(494) & " " & tlFensavo.Tl(554)
            lblScrap_good_qty_text.Text = tlFensavo.Tl(581) & ": "
            ' Tl(484), Tl(43) and Tl(612) recur on the abort or cancel, save and history buttons
            ' across the panels below. Those buttons share text from panel to panel.
            btnScrap_abort.Text = tlFensavo.Tl(484)
            btnScrap_history.Text = tlFensavo.Tl(612)
            btnScrap_save.Text = tlFensavo.Tl(43)
            btnShowAllScrapReasons.Text = tlFensavo.Tl(1322)
            btnShowOrgScrapReasons.Text = tlFensavo.Tl(1323)
            btnScrap_auto.Text = tlFensavo.Tl(1272) & " " & tlFensavo.Tl(596)
            btnScrap_save_prev_op_card_no.Text = tlFensavo.Tl(4934)

            lblStop_reason_caption.Text = tlFensavo.Tl(614)
            lblStop_reason_list.Text = tlFensavo.Tl(615)

            ' Each of these four labels has a colon appended with no space. The lblStop_hst_time
            ' labels further down use the same 77, 78 and 27 without a colon.
            lblStop_reason_desc_start.Text = tlFensavo.Tl(77) & ":"
            lblStop_reason_desc_stopp.Text = tlFensavo.Tl(78) & ":"
            lblStop_reason_desc_time.Text = tlFensavo.Tl(27) & ":"
            lblStop_reason_description_caption.Text = tlFensavo.Tl(466) & ":"

            btnStopreason_abort.Text = tlFensavo.Tl(484)
            btnStopreason_save.Text = tlFensavo.Tl(43)
            btnStop_reason_history.Text = tlFensavo.Tl(612)
            btnInfo.Text = tlFensavo.Tl(4827)

            ' A fixed literal is appended after a space, so that part stays the same whatever
            ' Tl(169) returns.
            lblCheck_for_new_file_update.Text = tlFensavo.Tl(169) & " eTouch"
            lblTime_for_check.Text = tlFensavo.Tl(27)
            lblCheck_for_new_file.Text = tlFensavo.Tl(431)

            gpbEnter_first_piece_machine_dep.Text = tlFensavo.Tl(601)
            gpbEnter_first_piece_dep.Text = tlFensavo.Tl(2)
            gpbEnter_first_piece_planned.Text = tlFensavo.Tl(954)
            gpbEnter_first_piece_used.Text = tlFensavo.Tl(955)
            gpbEnter_first_piece_reamin.Text = tlFensavo.Tl(956)
            ' Set to an empty string rather than a Tl value, so each call clears any setup code
            ' previously shown.
            lblFirst_piece_chosen_setup_code.Text = ""
            lblFirst_piece_control.Text = tlFensavo.Tl(351)
            lblFirst_piece_time.Text = tlFensavo.Tl(616)
            btnFirst_piece_control_ready.Text = tlFensavo.Tl(1281) & "!"
            btnFirst_piece_control_cancel.Text = tlFensavo.Tl(4562)

            lblStart_up_scrap_scrap.Text = tlFensavo.Tl(617)
            lblStart_up_scrap_prod_qty3.Text = tlFensavo.Tl(618)
            lblStart_up_scrap_first_ready.Text = tlFensavo.Tl(351) & " " & tlFensavo.Tl(86) & "!"

            lblStart_up_scrap_prod_qty.Text = tlFensavo.Tl(619) & " " & tlFensavo.Tl(620)
            lblStart_up_scrap_prod_qty2.Text = tlFensavo.Tl(621) & " " & tlFensavo.Tl(622)
            btnSave_scrap.Text = tlFensavo.Tl(43)
            btnEnter_start_up_scrap_cancel.Text = tlFensavo.Tl(484)

            ' Repeats the three assignments made to these group boxes a little earlier, with the
            ' same numbers. The captions therefore end up unchanged by this second pass.
            gpbEnter_first_piece_planned.Text = tlFensavo.Tl(954)
            gpbEnter_first_piece_used.Text = tlFensavo.Tl(955)
            gpbEnter_first_piece_reamin.Text = tlFensavo.Tl(956)

            lblMachine_stopped.Text = tlFensavo.Tl(624)
            lblMachine_stopped_stoptime.Text = tlFensavo.Tl(1622) & ":"
            lblMachine_stopped_warning_text.Text = tlFensavo.Tl(217)
            ' Reuses 624 from lblMachine_stopped, so the label and its accept button read alike.
            btnMachine_stopped_accept_stop.Text = tlFensavo.Tl(624)

            lblMachine_ro.Text = tlFensavo.Tl(626)
            lblMachine_ro_mess.Text = tlFensavo.Tl(627) & ":"

            lblPrint.Text = tlFensavo.Tl(628)
            btnGreen_card_print.Text = tlFensavo.Tl(629)
            btnRed_card_print.Text = tlFensavo.Tl(630)
            ' Both tab buttons, and later lblChange_printer and btnChange_printer, join Tl(269)
            ' and Tl(406) with a space. All four controls share one caption.
            btnChange_printer_tab_green.Text = tlFensavo.Tl(269) & " " & tlFensavo.Tl(406)
            btnChange_printer_tab_red.Text = tlFensavo.Tl(269) & " " & tlFensavo.Tl(406)
            btnOp_card_print.Text = tlFensavo.Tl(1168)

            ' Only the second value is lowered by LCase. With Tl(65) = "A" and Tl(612) = "B C" the
            ' label reads "A b c", while the history buttons show Tl(612) unchanged.
            lblScrap_hst.Text = tlFensavo.Tl(65) & " " & LCase(tlFensavo.Tl(612))
            lblScrap_history_work_order_no.Text = tlFensavo.Tl(24)
            lblScrap_history_part_no.Text = tlFensavo.Tl(604)
            lblScrap_history_time.Text = tlFensavo.Tl(27)
            lblScrap_history_reason.Text = tlFensavo.Tl(631)
            lblScrap_history_no.Text = tlFensavo.Tl(554)

            lblScrap_history_good_qty.Text = tlFensavo.Tl(581)
            lblScrap_history_employee.Text = tlFensavo.Tl(578)

            btnScrap_history_cancel.Text = tlFensavo.Tl(484)

            lblStop_reason_history.Text = tlFensavo.Tl(423) & " " & tlFensavo.Tl(612)
            lblStop_hst_time1.Text = tlFensavo.Tl(77)
            lblStop_hst_time2.Text = tlFensavo.Tl(78)
            lblStop_hst_time3.Text = tlFensavo.Tl(27)
            lblStop_hst_reason.Text = tlFensavo.Tl(423)
            lblStop_hst_machine.Text = tlFensavo.Tl(1)

            lblChange_printer.Text = tlFensavo.Tl(269) & " " & tlFensavo.Tl(406)
            btnChange_printer.Text = tlFensavo.Tl(269) & " " & tlFensavo.Tl(406)

            lblStat_stop_reason.Text = tlFensavo.Tl(523)
            btnStat_stop_reason_today.Text = tlFensavo.Tl(447)
            btnStat_stop_reason_order.Text = tlFensavo.Tl(24)
            ' Each period button puts a literal count and a space before a looked-up unit. The "24
            ' " button uses Tl(633), while the 7, 30, 60, 90 and 365 buttons share Tl(632). For
            ' example, btnStat_stop_reason_7d shows "7 " followed by Tl(632).
            btnStat_stop_reason_24h.Text = "24 " & tlFensavo.Tl(633)
            btnStat_stop_reason_7d.Text = "7 " & tlFensavo.Tl(632)
            btnStat_stop_reason_30.Text = "30 " & tlFensavo.Tl(632)
            btnStat_stop_reason_365.Text = "365 " & tlFensavo.Tl(632)
            btnStat_stop_reason_60.Text = "60 " & tlFensavo.Tl(632)
            btnStat_stop_reason_90.Text = "90 " & tlFensavo.Tl(632)
            ' The literal " -1" is appended to the same value that appears alone on the this_month
            ' button. The week buttons and the follow-up buttons further down use the same pairing
            ' with Tl(129).
            btnStat_stop_reason_last_month.Text = tlFensavo.Tl(912) & " -1"
            btnStat_stop_reason_last_week.Text = tlFensavo.Tl(129) & " -1"
            btnStat_stop_reason_this_month.Text = tlFensavo.Tl(912)
            btnStat_stop_reason_this_week.Text = tlFensavo.Tl(129)
            btnStat_stop_reason_print.Text = tlFensavo.Tl(426)
            chkbtnStat_stop_reason_pareto.Text = tlFensavo.Tl(3928)


            lblOverview.Text = tlFensavo.Tl(3)
            lblOverview_head1.Text = tlFensavo.Tl(1)
            lblOverview_head2.Text = tlFensavo.Tl(221)
            lblOverview_head3.Text = tlFensavo.Tl(59)
            lblOverview_head4.Text = tlFensavo.Tl(32)
            lblOverview_head5.Text = tlFensavo.Tl(217)
            lblOverview_head6.Text = tlFensavo.Tl(423)
            btnOverview_dep.Text = tlFensavo.Tl(2)
            btnOverview_cat.Text = tlFensavo.Tl(332)
            btnOverview_zone.Text = tlFensavo.Tl(331)

            lblActivities.Text = tlFensavo.Tl(289)
            lblActivities_head1.Text = tlFensavo.Tl(24) & " " & tlFensavo.Tl(86)
            lblActivities_head2.Text = tlFensavo.Tl(1)
            lblActivities_head3.Text = tlFensavo.Tl(481)
            lblActivities_head4.Text = tlFensavo.Tl(550)
            lblActivities_head5.Text = tlFensavo.Tl(1290)
            lblActivities_head6.Text = tlFensavo.Tl(634) & "/" & tlFensavo.Tl(604)
            lblActivities_head7.Text = tlFensavo.Tl(32)

            ' These are the same three numbers used for the overview dep, cat and zone buttons
            ' above, so both panels' buttons match.
            btnAct_cat.Text = tlFensavo.Tl(332)
            btnAct_dep.Text = tlFensavo.Tl(2)
            btnAct_zone.Text = tlFensavo.Tl(331)

            ' No separator is inserted between the two values, so "A" and "B" give "AB".
            lbl_statistics_order.Text = tlFensavo.Tl(446) & tlFensavo.Tl(24)
            lblStat_cavities_head.Text = tlFensavo.Tl(646)
            lblStat_cavities_head2.Text = tlFensavo.Tl(646)
            lblStat_cavities_head3.Text = tlFensavo.Tl(646)

            gpbStat.Text = tlFensavo.Tl(452)
            ' gpbStat uses Tl(452), while the second and third panels share Tl(1380) and differ
            ' only by the literal " 1" and " 2" suffixes.
            gpbStat2.Text = tlFensavo.Tl(1380) & " 1"
            gpbStat3.Text = tlFensavo.Tl(1380) & " 2"

            ' Each heading from here on is set on three parallel controls (no suffix, 2 and 3).
            ' Changing a number on one line leaves the other two panels showing the old text
            ' unless they are changed too.
            lblStat_order_orderno_head.Text = tlFensavo.Tl(24)
            lblStat_order_orderno_head2.Text = tlFensavo.Tl(24)
            lblStat_order_orderno_head3.Text = tlFensavo.Tl(24)

            lblStat_part_no_head.Text = tlFensavo.Tl(393)
            lblStat_part_no_head2.Text = tlFensavo.Tl(393)
            lblStat_part_no_head3.Text = tlFensavo.Tl(393)

            lblStat_part_desc_head.Text = tlFensavo.Tl(394)
            lblStat_part_desc_head2.Text = tlFensavo.Tl(394)
            lblStat_part_desc_head3.Text = tlFensavo.Tl(394)

            lblStat_start_date_head.Text = tlFensavo.Tl(457)
            lblStat_start_date_head2.Text = tlFensavo.Tl(457)
            lblStat_start_date_head3.Text = tlFensavo.Tl(457)

            lblStat_planned_quantity_head.Text = tlFensavo.Tl(503)
            lblStat_planned_quantity_head2.Text = tlFensavo.Tl(503)
            lblStat_planned_quantity_head3.Text = tlFensavo.Tl(503)

            lblStat_run_quantity_head.Text = tlFensavo.Tl(399)
            lblStat_run_quantity_head2.Text = tlFensavo.Tl(399)
            lblStat_run_quantity_head3.Text = tlFensavo.Tl(399)

            lblStat_remaining_quantity_head.Text = tlFensavo.Tl(83)
            lblStat_remaining_quantity_head2.Text = tlFensavo.Tl(83)
            lblStat_remaining_quantity_head3.Text = tlFensavo.Tl(83)

            ' Here the parallel labels differ. The first takes Tl(635), while the 2 and 3 variants
            ' take Tl(52).
            lblStat_stop_date_head.Text = tlFensavo.Tl(635)
            lblStat_stop_date_head2.Text = tlFensavo.Tl(52)
            lblStat_stop_date_head3.Text = tlFensavo.Tl(52)

            gpbMachine_eff.Text = tlFensavo.Tl(221)
            gpbMachine_eff2.Text = tlFensavo.Tl(221)
            gpbMachine_eff3.Text = tlFensavo.Tl(221)

            gpbScrap.Text = tlFensavo.Tl(65)
            gpbScrap2.Text = tlFensavo.Tl(65)
            gpbScrap3.Text = tlFensavo.Tl(65)

            ' A fixed percent sign heads these three columns, independent of any Tl value.
            lblStat_order_scrap_head_qty.Text = "%"
            lblStat_order_scrap_head_qty2.Text = "%"
            lblStat_order_scrap_head_qty3.Text = "%"

            lblStat_order_scrap_head_qty_no.Text = tlFensavo.Tl(574)
            lblStat_order_scrap_head_qty_no2.Text = tlFensavo.Tl(574)
            lblStat_order_scrap_head_qty_no3.Text = tlFensavo.Tl(574)

            gpbTime_per_piece.Text = tlFensavo.Tl(966)
            gpbTime_per_piece2.Text = tlFensavo.Tl(966)
            gpbTime_per_piece3.Text = tlFensavo.Tl(966)

            gpbTAK.Text = tlFensavo.Tl(599)
            gpbTAK2.Text = tlFensavo.Tl(599)
            gpbTAK3.Text = tlFensavo.Tl(599)

            lblStat_order_mach_eff_head.Text = tlFensavo.Tl(221)
            lblStat_order_mach_eff_head2.Text = tlFensavo.Tl(221)
            lblStat_order_mach_eff_head3.Text = tlFensavo.Tl(221)

            lblStat_order_speed_head.Text = tlFensavo.Tl(637)
            lblStat_order_speed_head2.Text = tlFensavo.Tl(637)
            lblStat_order_speed_head3.Text = tlFensavo.Tl(637)

            lblStat_quality_head.Text = tlFensavo.Tl(26)
            lblStat_quality_head2.Text = tlFensavo.Tl(26)
            lblStat_quality_head3.Text = tlFensavo.Tl(26)

            btnStat_order_historical.Text = tlFensavo.Tl(660)

            lblStop_text.Text = tlFensavo.Tl(505)
            gpbStop_text.Text = tlFensavo.Tl(505)
            btnStop_text_abort.Text = tlFensavo.Tl(484)
            btnStop_text_delete.Text = tlFensavo.Tl(281)
            btnStop_text_save.Text = tlFensavo.Tl(43)

            lblNote_head.Text = tlFensavo.Tl(638)
            gpbNote.Text = tlFensavo.Tl(638)
            btnNote_delete.Text = tlFensavo.Tl(281)
            btnNote_save.Text = tlFensavo.Tl(43)
            btnNote_cancel.Text = tlFensavo.Tl(484)

            lblGood_qty.Text = tlFensavo.Tl(1282)
            lblGood_qty_number.Text = tlFensavo.Tl(6579)

            ' A non-blank strAlternate_qty_report_heading replaces the Tl(6579) caption just
            ' assigned. Trim only decides blankness; Len below measures the untrimmed string, so
            ' surrounding spaces count toward the limit. Trim returns "" for Nothing, so an unset
            ' field takes the Else branch.
            If Trim(strAlternate_qty_report_heading) <> "" Then
                lblGood_qty_number.Text = strAlternate_qty_report_heading
                ' Only headings longer than 30 characters shrink to 10pt bold. A 31-character
                ' heading gets 10pt, but a 30-character one keeps whatever font the label already
                ' has, which may be the 16pt from an earlier call.
                If Len(strAlternate_qty_report_heading) > 30 Then
                    lblGood_qty_number.Font = New Font(lblGood_qty_number.Font.FontFamily, 10, FontStyle.Bold)
                End If
            Else
                ' With no alternate heading, the Tl(6579) caption is shown at 16pt bold. The
                ' family is read from the current font, so only size and style change.
                lblGood_qty_number.Font = New Font(lblGood_qty_number.Font.FontFamily, 16, FontStyle.Bold)
            End If

            btnGood_qty_save.Text = tlFensavo.Tl(43)
            btnGood_qty_cancel.Text = tlFensavo.Tl(484)

            ' A fixed "C" is used here and on btnSF1_C, independent of Tl.
            btnGood_qty_c.Text = "C"

            lblStart_up_scrap_confirm_head.Text = tlFensavo.Tl(617)
            btnStart_up_scrap_cancel.Text = tlFensavo.Tl(484)
            btnStart_up_scrap_confirm.Text = tlFensavo.Tl(43)

            lblSF1_head.Text = tlFensavo.Tl(1291)
            lblSF1.Text = tlFensavo.Tl(946)
            btnSF1_save.Text = tlFensavo.Tl(43)
            btnSF1_cancel.Text = tlFensavo.Tl(484)

            btnSF1_C.Text = "C"

            lblStopreason_group_head.Text = tlFensavo.Tl(640)
            ' Tl(172) plus a space prefixes several list headings here and on lblDocument_viewer
            ' and lblFunctions below. It stands alone on btnStopreason_group_choice.
            lblStopreason_group_lst_head.Text = tlFensavo.Tl(172) & " " & tlFensavo.Tl(640)

            btnStopreason_group_choice.Text = tlFensavo.Tl(172)
            btnStopreason_group_choice_and_text.Text = tlFensavo.Tl(5767)
            btnStopreason_group_cancel.Text = tlFensavo.Tl(484)
            btnStopreason_group_history.Text = tlFensavo.Tl(612)
            btnStopreason_group_helptext.Text = tlFensavo.Tl(4827)

            ' These login and proxy captions are fixed English literals, not Tl values, so they
            ' read the same whatever tlFensavo returns. They are still skipped if an earlier
            ' assignment throws.
            lblLogin_backup_ws_servers.Text = "Backup webservice-servers"
            btnLogin_save_backup_serverlist.Text = "Save ws-backup serverlist"
            lblLogin.Text = "Login"
            lblLogin_password.Text = "Password"
            lblLogin_username.Text = "User name"
            lblProxy_settings_domain.Text = "Domain"
            lblProxy_settings_IP_address.Text = "IP-adress"
            lblProxy_settings_on_off.Text = "Settings"
            lblProxy_settings_password.Text = "Password"
            lblProxy_settings_port.Text = "Port"
            lblProxy_settings_user.Text = "Username"
            btnLogin_ok.Text = "Ok"
            btnLogin_cancel.Text = "Cancel"
            btnProxy_settings_save.Text = "Save"


            lblRunning_orders_head.Text = tlFensavo.Tl(491)

            btnRunning_orders_stop_all_order.Text = tlFensavo.Tl(1263)
            btnRunning_orders_stop_order.Text = tlFensavo.Tl(4160)

            lblCavitites.Text = tlFensavo.Tl(646)
            lblCavities_head.Text = tlFensavo.Tl(3159) & " " & tlFensavo.Tl(3160)
            btnCavities_cancel.Text = tlFensavo.Tl(484)
            btnCavities_save.Text = tlFensavo.Tl(43)

            ' LCase lowers the whole second value. With Tl(494) = "A" and Tl(578) = "Bc" this
            ' reads "A bc"; lblScrap_qty joins Tl(494) with Tl(554) and keeps its case.
            lblEmployee.Text = tlFensavo.Tl(494) & " " & LCase(tlFensavo.Tl(578))
            btnEmployee_delete.Text = tlFensavo.Tl(281)
            btnEmployee_ok.Text = tlFensavo.Tl(644)
            btnEmployee_cancel.Text = tlFensavo.Tl(484)
            lblStart_order_location.Text = tlFensavo.Tl(494) & " " & tlFensavo.Tl(573)
            lblStart_order_choosen_locations.Text = tlFensavo.Tl(957)
            btnStart_order_location_ok.Text = tlFensavo.Tl(644)
            btnStart_order_location_cancel.Text = tlFensavo.Tl(484)

            lblOverview_all_running_orders.Text = tlFensavo.Tl(958)

            lblManuell_setup_time_hst.Text = tlFensavo.Tl(959)
            lblManuell_setup_time_hst_head1.Text = tlFensavo.Tl(960)
            lblManuell_setup_time_hst_head2.Text = tlFensavo.Tl(604)
            lblManuell_setup_time_hst_head3.Text = tlFensavo.Tl(41)
            lblManuell_setup_time_hst_head6.Text = tlFensavo.Tl(573)
            lblManuell_setup_time_hst_head7.Text = tlFensavo.Tl(961)
            lblManuell_setup_time_hst_head8.Text = tlFensavo.Tl(633)

            lblReg_manual_setup_time.Text = tlFensavo.Tl(962)
            lblReg_manuell_setup_time_head.Text = tlFensavo.Tl(963)
            btnReg_manuell_setup_time.Text = tlFensavo.Tl(707)
            btnReg_manuell_setup_time_cancel.Text = tlFensavo.Tl(484)
            btnReg_manuell_setup_time_hst.Text = tlFensavo.Tl(612)

            lblFollow_up_head.Text = tlFensavo.Tl(446) & " - " & tlFensavo.Tl(671)
            btnFollow_up_this_week.Text = tlFensavo.Tl(129)
            btnFollow_up_last_week.Text = tlFensavo.Tl(129) & " -1"
            btnFollow_up_this_month.Text = tlFensavo.Tl(912)
            btnFollow_up_last_month.Text = tlFensavo.Tl(912) & " -1"
            btnFollow_up_print.Text = tlFensavo.Tl(426)

            lblStart_order_by_parts.Text = tlFensavo.Tl(964)
            lblStart_order_by_parts_part_no.Text = tlFensavo.Tl(393)
            lblStart_order_by_parts_quantity.Text = tlFensavo.Tl(1284)
            lblStart_order_by_parts_quantity_per_cycle.Text = tlFensavo.Tl(816)
            lblStart_order_by_parts_op_no.Text = tlFensavo.Tl(603)
            lblStart_order_by_parts_op_name.Text = tlFensavo.Tl(814)
            lblStart_order_by_parts_planned_setup_time.Text = tlFensavo.Tl(954)
            lblStart_order_by_parts_planned_unit_time.Text = tlFensavo.Tl(966)
            lblStart_order_by_parts_planned_speed.Text = tlFensavo.Tl(967)
            lblStart_order_by_parts_capacity_factor.Text = tlFensavo.Tl(817)
            lblStart_order_by_parts_part_description.Text = tlFensavo.Tl(394)
            btnStart_order_by_parts_get_part.Text = tlFensavo.Tl(968)
            btnStart_order_by_parts_start.Text = tlFensavo.Tl(952)
            btnStart_order_by_parts_cancel.Text = tlFensavo.Tl(484)
            lblStart_orders_by_parts_SF180_cycle_factor.Text = tlFensavo.Tl(4110)

            lblMaterial_head.Text = tlFensavo.Tl(699)
            ' Tl(968) is reused. It stands alone on btnStart_order_by_parts_get_part and is
            ' followed by a space and Tl(699) here.
            btnGet_material.Text = tlFensavo.Tl(968) & " " & tlFensavo.Tl(699)
            btnOrder_material.Text = tlFensavo.Tl(2632)
            btnMaterial_order_return_material.Text = tlFensavo.Tl(3461)
            btnStock_balance_change_plus.Text = tlFensavo.Tl(3462)
            btnStock_scrap.Text = tlFensavo.Tl(65)
            btnStock_balance_change_minus.Text = tlFensavo.Tl(3463)
            btnMaterial_cancel_rem_qty.Text = tlFensavo.Tl(3498)
            btnSF220.Text = tlFensavo.Tl(5063)

            lblOEE.Text = tlFensavo.Tl(987)
            ' Each button puts a negative literal count and a space before the same Tl(986). For
            ' example, btnOEE_20w shows "-20 " followed by that value.
            btnOEE_5w.Text = "-5 " & tlFensavo.Tl(986)
            btnOEE_10w.Text = "-10 " & tlFensavo.Tl(986)
            btnOEE_20w.Text = "-20 " & tlFensavo.Tl(986)
            btnOEE_30w.Text = "-30 " & tlFensavo.Tl(986)
            btnOEE_50w.Text = "-50 " & tlFensavo.Tl(986)
            btnOEE_print.Text = tlFensavo.Tl(426)

            lblDocument_viewer_head.Text = tlFensavo.Tl(873)
            lblDocument_viewer.Text = tlFensavo.Tl(172) & " " & tlFensavo.Tl(871)
            btnDocument_viewer.Text = tlFensavo.Tl(516) & " " & tlFensavo.Tl(871)
            btnPrintMarkedDocument.Text = tlFensavo.Tl(1347)
            btnPrintAllDocuments.Text = tlFensavo.Tl(1348)
            btnDocument_viewer_cancel.Text = tlFensavo.Tl(484)
            ' The legend labels pair text with fixed colours: DarkViolet and Goldenrod here, Red,
            ' Green and Blue further down. lblLegend_documents_pg_doc gets only a colour, and
            ' lblLegend_documents_to gets only text.
            lblLegend_documents_man_doc.Text = tlFensavo.Tl(4983)
            lblLegend_documents_man_doc.ForeColor = Color.DarkViolet
            lblLegend_documents_pg_doc.ForeColor = Color.Goldenrod
            btnOp_card_print_all.Text = tlFensavo.Tl(2782)

            lblBatch_head.Text = tlFensavo.Tl(886)

            lblBatch_batch_no.Text = tlFensavo.Tl(944) & " " & tlFensavo.Tl(327)
            lblBatch_batch_qty.Text = tlFensavo.Tl(944) & " " & tlFensavo.Tl(1244)
            lblBatch_batch_supplier.Text = tlFensavo.Tl(781)
            lblBatch_no.Text = tlFensavo.Tl(1243)
            ' lblBatch_batch_qty was already given this exact joined value in this group, so this
            ' assignment leaves it unchanged.
            lblBatch_batch_qty.Text = tlFensavo.Tl(944) & " " & tlFensavo.Tl(1244)
            btnBatch_clear.Text = tlFensavo.Tl(281)
            btnBatch_save.Text = tlFensavo.Tl(707)
            btnBatch_history.Text = tlFensavo.Tl(612)
            btnBatch_cancel.Text = tlFensavo.Tl(484)

            lblWarning_head.Text = tlFensavo.Tl(756)
            btnWarning.Text = tlFensavo.Tl(756)
            ' The <size=10> and <br> tags are DevExpress string markup that put the bracketed
            ' printer name on a second, smaller line when the button draws HTML text. The name is
            ' read from strPallet_flag_printer at call time, so a later change is not shown until
            ' Text is reassigned. An empty name shows as "[]".
            btnPallet_flag_change_printer.Text = tlFensavo.Tl(5074) & "<size=10><br>[" & strPallet_flag_printer & "]"
            lblPallet_flag_head.Text = tlFensavo.Tl(628)
            lblNoOfCopies.Text = tlFensavo.Tl(1351)
            lblPallet_flag_prod_qty.Text = tlFensavo.Tl(5027)
            lblPallet_flag_scrap_qty.Text = tlFensavo.Tl(1287)
            lblPallet_flag_good_qty.Text = tlFensavo.Tl(581)
            lblPallet_flag_machine_responsible.Text = tlFensavo.Tl(1299)
            btnPallet_flag_dates.Text = tlFensavo.Tl(41)
            ' Only the string "active" selects Tl(426). Any other content, including an empty or
            ' unset field, selects Tl(988), so the caption reflects special_function13_status as
            ' it stands when this runs.
            If special_function13_status = "active" Then
                btnPallet_flag_print.Text = tlFensavo.Tl(426)
            Else
                btnPallet_flag_print.Text = tlFensavo.Tl(988)
            End If
            btnShow_pallet_flag_reporting.Text = tlFensavo.Tl(2488)
            btnPallet_flag_reprint.Text = tlFensavo.Tl(989)
            btnPallet_flag_cancel.Text = tlFensavo.Tl(484)

            lblFunctions_head.Text = tlFensavo.Tl(20)
            lblFunctions.Text = tlFensavo.Tl(172) & " " & tlFensavo.Tl(20)
            btnFunctions_save.Text = tlFensavo.Tl(707)
            btnFunctions_cancel.Text = tlFensavo.Tl(484)
            lblSF6_head.Text = tlFensavo.Tl(1169)
            lblSF6.Text = tlFensavo.Tl(1273)
            btnSF6_cancel.Text = tlFensavo.Tl(484)
            btnSF6_save.Text = tlFensavo.Tl(707)
            lblSF7_head.Text = tlFensavo.Tl(1170)
            lblSF7.Text = tlFensavo.Tl(1171)
            lblSF7_report_no.Text = tlFensavo.Tl(848)
            btnSF7_cancel.Text = tlFensavo.Tl(484)
            btnSF7_ready.Text = tlFensavo.Tl(86)
            btnSF7_keyboard.Text = tlFensavo.Tl(1459)

            lblInformation_head.Text = tlFensavo.Tl(440)
            btnInformation_ok.Text = tlFensavo.Tl(644)

            lblAuto_scrap_head.Text = tlFensavo.Tl(1274)
            lblAuto_scrap_estimated_meter.Text = tlFensavo.Tl(1276)
            lblAuto_scrap_prod_meter.Text = tlFensavo.Tl(1275)
            lblAuto_scrap_rolled_meter.Text = tlFensavo.Tl(1277)
            btnAuto_scrap_cancel.Text = tlFensavo.Tl(484)
            btnAuto_scrap_save.Text = tlFensavo.Tl(707)

            ' All three buttons share one two-line caption: the literal "100/100" on the first
            ' line and Tl(1660) on the second.
            btn100_analysis_1.Text = "100/100" & vbCrLf & tlFensavo.Tl(1660)
            btn100_analysis_2.Text = "100/100" & vbCrLf & tlFensavo.Tl(1660)
            btn100_analysis_3.Text = "100/100" & vbCrLf & tlFensavo.Tl(1660)


            ' Assignments are grouped by header kind rather than by chart. Chart n gets Tl(1771),
            ' Tl(1772) and Tl(1773) from the three groups below, so adding a chart needs a line in
            ' each group.
            lblProcess_values_chart_1_info_upper_bound_header.Text = tlFensavo.Tl(1771)
            lblProcess_values_chart_2_info_upper_bound_header.Text = tlFensavo.Tl(1771)
            lblProcess_values_chart_3_info_upper_bound_header.Text = tlFensavo.Tl(1771)
            lblProcess_values_chart_4_info_upper_bound_header.Text = tlFensavo.Tl(1771)

            lblProcess_values_chart_1_info_lower_bound_header.Text = tlFensavo.Tl(1772)
            lblProcess_values_chart_2_info_lower_bound_header.Text = tlFensavo.Tl(1772)
            lblProcess_values_chart_3_info_lower_bound_header.Text = tlFensavo.Tl(1772)
            lblProcess_values_chart_4_info_lower_bound_header.Text = tlFensavo.Tl(1772)

            lblProcess_values_chart_1_info_average_header.Text = tlFensavo.Tl(1773)
            lblProcess_values_chart_2_info_average_header.Text = tlFensavo.Tl(1773)
            lblProcess_values_chart_3_info_average_header.Text = tlFensavo.Tl(1773)
            lblProcess_values_chart_4_info_average_header.Text = tlFensavo.Tl(1773)

            lblProcess_values_part_no.Text = tlFensavo.Tl(107)
            lblProcess_values_part_description.Text = tlFensavo.Tl(394)
            lblProcess_values_good_qty.Text = tlFensavo.Tl(581)
            lblProcess_values_remaining_qty.Text = tlFensavo.Tl(83)
            lblProcess_values_rem_time.Text = tlFensavo.Tl(1290)
            lblProcess_values_calc_order_ready.Text = tlFensavo.Tl(593)
            lblProcess_values_heading.Text = tlFensavo.Tl(1766)
            lblSmart_slide_loading_data.Text = tlFensavo.Tl(1817)
            tsmiSF367_pallet_flag.Text = tlFensavo.Tl(895)
            btnStopreason_hst_24h.Text = tlFensavo.Tl(448)
            ' "-1" is appended with no space, unlike the " -1" suffix on the period buttons. With
            ' Tl(197) = "A" this reads "A-1".
            btnStopreason_hst_shift_minus_one.Text = tlFensavo.Tl(197) & "-1"
            btnStopreason_hst_current_shift.Text = tlFensavo.Tl(3591)
            btnHide_short_stops.Text = tlFensavo.Tl(5373)
            other_menu_show_operation_text.Text = tlFensavo.Tl(2767)
            other_menu_manage_cavities.Text = tlFensavo.Tl(3698)
            other_menu_scrap_5.Text = tlFensavo.Tl(2513)
            other_menu_scrap_10.Text = tlFensavo.Tl(2514)
            man_at_machine.Text = tlFensavo.Tl(2515)
            lblCurrently_signed_in_at_machine_header.Text = tlFensavo.Tl(2516)

            btnManAtMachine_sign_in.Text = tlFensavo.Tl(2515)
            btnManAtMachine_sign_out.Text = tlFensavo.Tl(2517)
            gpbMan_at_machine.Text = tlFensavo.Tl(2518)
            lblEmployee_id.Text = tlFensavo.Tl(2519)
            error_frequency.Text = tlFensavo.Tl(1416)
            ' Shares 1416 with the error_frequency menu item, so the item and this panel header
            ' match.
            lblDeviation_frequency_header.Text = tlFensavo.Tl(1416)
            lblDeviation_info.Text = tlFensavo.Tl(2520)
            lblDeviation_quantity.Text = tlFensavo.Tl(2525)
            btnError_frequency_save.Text = tlFensavo.Tl(707)
            btnError_frequency_cancel.Text = tlFensavo.Tl(484)
            btnGood_qty_history.Text = tlFensavo.Tl(612)
            statistics_menu_scrap.Text = tlFensavo.Tl(2606)
            other_menu_show_wo_text.Text = tlFensavo.Tl(2627)
            tsbtnLanguage.Text = tlFensavo.Tl(265)
            tsmiSF429.Text = tlFensavo.Tl(7594)
            btnSF99_column_settings.Text = tlFensavo.Tl(2650)
            btnSF99_report_scrap.Text = tlFensavo.Tl(2567)
            lblSF99_planned_orders_header.Text = tlFensavo.Tl(2568)
            btnSF99_reload_planned_orders.Text = tlFensavo.Tl(2569)
            btnSF99_font_size.Text = tlFensavo.Tl(1604)
            btnSF247_pallet_flag.Text = tlFensavo.Tl(5431)
            ' lblSF114_main_header is assigned again later in this group with Tl(2660). Both
            ' assignments run on every call, so the Tl(586) value set here is never the text left
            ' on the label.
            lblSF114_main_header.Text = tlFensavo.Tl(586)
            lblSF114_machine_heading.Text = tlFensavo.Tl(1) & ", " & tlFensavo.Tl(599)
            lblSF114_block_heading.Text = tlFensavo.Tl(2643) & ", " & tlFensavo.Tl(599)
            ' The "%" is appended with no space, and all four target headers share the same
            ' Tl(729).
            lblSF114_oee_machine_target_percent_header.Text = tlFensavo.Tl(729) & "%"
            lblSF114_oee_target_block_percent_header.Text = tlFensavo.Tl(729) & "%"
            lblSF114_scrap_machine_target_percent_header.Text = tlFensavo.Tl(729) & "%"
            lblSF114_scrap_block_target_percent_header.Text = tlFensavo.Tl(729) & "%"
            ' Twelve headers combine a literal count of 1, 8 or 24 and a space with the same
            ' Tl(2644). The oee, scrap, machine and block variants for each count get identical
            ' text.
            lblSF114_oee_machine_1_hour_header.Text = "1 " & tlFensavo.Tl(2644)
            lblSF114_scrap_machine_1_hour_header.Text = "1 " & tlFensavo.Tl(2644)
            lblSF114_oee_block_1_hour_header.Text = "1 " & tlFensavo.Tl(2644)
            lblSF114_scrap_block_1_hour_header.Text = "1 " & tlFensavo.Tl(2644)
            lblSF114_oee_machine_8_hour_header.Text = "8 " & tlFensavo.Tl(2644)
            lblSF114_scrap_machine_8_hour_header.Text = "8 " & tlFensavo.Tl(2644)
            lblSF114_oee_block_8_hour_header.Text = "8 " & tlFensavo.Tl(2644)
            lblSF114_scrap_block_8_hour_header.Text = "8 " & tlFensavo.Tl(2644)
            lblSF114_oee_machine_24_hour_header.Text = "24 " & tlFensavo.Tl(2644)
            lblSF114_scrap_machine_24_hour_header.Text = "24 " & tlFensavo.Tl(2644)
            lblSF114_oee_block_24_hour_header.Text = "24 " & tlFensavo.Tl(2644)
            lblSF114_scrap_block_24_hour_header.Text = "24 " & tlFensavo.Tl(2644)
            lblSF114_real_cycle_time_header.Text = tlFensavo.Tl(594)
            lblSF114_cycle_time_guideline_value_header.Text = tlFensavo.Tl(648)
            lblSF114_current_alarm_header.Text = tlFensavo.Tl(2645)
            lblSF114_previous_alarm_header.Text = tlFensavo.Tl(2646)
            lblSF114_scrap_header.Text = tlFensavo.Tl(65)
            ' This second assignment is the text lblSF114_main_header keeps when the method
            ' completes.
            lblSF114_main_header.Text = tlFensavo.Tl(2660)
            tsbtnSF114.Text = tlFensavo.Tl(297)
            lblSF114_planned_ready_heading.Text = tlFensavo.Tl(2648)
            lblSF114_calculated_ready_heading.Text = tlFensavo.Tl(2649)
            lblLegend_documents_to.Text = tlFensavo.Tl(3161)
            lblLegend_documents_op.Text = tlFensavo.Tl(3162)
            lblLegend_documents_op.ForeColor = Color.Red
            lblLegend_documents_part_general.Text = tlFensavo.Tl(3163)
            lblLegend_documents_part_general.ForeColor = Color.Green
            lblLegend_documents_part_revision.Text = tlFensavo.Tl(3164)
            lblLegend_documents_part_revision.ForeColor = Color.Blue
            btnCancel_rem_qty.Text = tlFensavo.Tl(3488)
            btnCacnel_cancellation.Text = tlFensavo.Tl(4353)
            lblHistorical_orders_header.Text = tlFensavo.Tl(4354)
            btnPrint_SF90_pallet_flag.Text = tlFensavo.Tl(5317)
            lblDashboard_good_qty_header.Text = tlFensavo.Tl(3372)
            lblDashboard_target_value_header.Text = tlFensavo.Tl(5768)
            lblDashboard_difference_qty_header.Text = tlFensavo.Tl(4565)
            lblDashboard_difference_time_header.Text = tlFensavo.Tl(5769)
            ' Now.ToString() formats the local time with the current culture's default pattern
            ' when this line runs. The label stays as it is until Text is reassigned.
            lblDashboard_last_update.Text = tlFensavo.Tl(5770) & " : " & Now.ToString()
            gpbDashboard.Text = tlFensavo.Tl(3669)
            lblMachine_list.Text = tlFensavo.Tl(587)
            lblMachine_list_info.Text = tlFensavo.Tl(6315)
            btnSave_machine.Text = tlFensavo.Tl(43)
            btnMachine_Abort.Text = tlFensavo.Tl(484)
        Catch ex As Exception
            ' Only the exception message is passed, prefixed with the method name, so the entry
            ' does not identify which control failed. The other arguments are Nothing, a date-time
            ' format pattern and an empty string.
            logg("Error translate_form_eTouch, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' This is outside both Try blocks, so it runs after success or after a logged failure. It
        ' processes pending window messages so the new captions can repaint before returning, and
        ' other queued event handlers may run at this point too.
        Application.DoEvents()
    End Sub
End Class
