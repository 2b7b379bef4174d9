' Fills the captions of the client window's headings, menu items, group boxes, check boxes and
' buttons with values from tlFensavo.Tl, each picked by an integer index. The routine reads two
' pieces of shared state to word the department selector and its button. The first is
' bolPrivate_my_machines, and the second is the Department_show, Category_show and Zone_show flags
' on usClient, so both must be set before it runs. Captions are written block by block in a fixed
' order. Many controls share one index, and some captions join several values with spaces,
' parentheses, slashes or fixed text such as "GPH" or a trailing "%". A failure at any point skips
' the remaining blocks, is logged and reported to bugsnagClient, and is not rethrown.
Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm


#Region "translate form"
    ''' <summary>
    ''' Sets the Text of the main window's headings, menu items, group boxes, check boxes and
    ''' buttons from tlFensavo. Each call rewrites every caption listed here, so it can be run again
    ''' after the language changes. It reads bolPrivate_my_machines and the usClient show flags, so those
    ''' must already hold the current mode before the call.
    ''' </summary>
    Private Sub translate_form()
        ' Every assignment sits inside one Try, so an exception on any line skips all captions
        ' after it. Those already written keep the new text and the rest keep what they showed
        ' before, which can leave the window in mixed wording.
        Try
            lblOverview_heading1.Text = tlFensavo.Tl(1)
            lblOverview_heading2.Text = tlFensavo.Tl(755)
            ' The percent sign is appended as a fixed character after the value of Tl(1532), so it
            ' appears at the end whatever the language.
            lblOverview_heading3.Text = tlFensavo.Tl(1532) + "%"
            lblOverview_heading4.Text = tlFensavo.Tl(754)
            lblOverview_heading5.Text = tlFensavo.Tl(58)
            lblOverview_heading6.Text = tlFensavo.Tl(423)
            ' Tl(80) is also the heading of the cycles column in both history tables and part of
            ' the parts detail machine cycles heading.
            lblOverview_heading7.Text = tlFensavo.Tl(80)
            ' Tl(64) also fills the parentheses of the second counter heading in the update
            ' transactions block.
            lblOverview_heading8.Text = tlFensavo.Tl(64)
            lblOverview_heading9.Text = tlFensavo.Tl(655)
            lblOverview_heading12.Text = tlFensavo.Tl(1639)
            lblOverview_heading13.Text = tlFensavo.Tl(1640)
            ' When bolPrivate_my_machines is True, the usClient show flags are not consulted at
            ' all, and both the selector label and the button take the private-mode values.
            If bolPrivate_my_machines = True Then
                lblOverview_combobox_dep.Text = tlFensavo.Tl(280)
                btnOverview_show_dep.Text = tlFensavo.Tl(401)
            Else

                'need to reset the department label text
                'the label text would be changed by category and zones later
                If usClient.Department_show = True Then
                    ' The ElseIf chain gives Department_show priority over Category_show, and
                    ' Category_show over Zone_show, so if several are True only the first counts.
                    ' If none is True, no branch runs and the label keeps its earlier text, for
                    ' instance a caption left by a previous call.
                    lblOverview_combobox_dep.Text = tlFensavo.Tl(2)
                ElseIf usClient.Category_show = True Then
                    lblOverview_combobox_dep.Text = tlFensavo.Tl(332)
                ElseIf usClient.Zone_show = True Then
                    lblOverview_combobox_dep.Text = tlFensavo.Tl(331)
                End If


                ' Outside the private mode the button gets Tl(516) whichever show flag is set.
                ' This is the same value used by the transactions, activities and parts selection
                ' show buttons.
                btnOverview_show_dep.Text = tlFensavo.Tl(516)
            End If

            ' file
            tsmiFile.Text = tlFensavo.Tl(424)
            tsmiFile_exit.Text = tlFensavo.Tl(428)
            ' Both login and logout receive captions here whatever the current login state,
            ' because this routine only sets Text and never shows or hides either item.
            tsmiFile_login.Text = tlFensavo.Tl(5)
            tsmiFile_logout.Text = tlFensavo.Tl(425)
            tsmiSetOwnPassword.Text = tlFensavo.Tl(7310)
            tsmiFile_settings.Text = tlFensavo.Tl(45)
            tsmiFile_settings_skins.Text = tlFensavo.Tl(3247) '  settings - skins

            'view
            tsmiView.Text = tlFensavo.Tl(684)
            ' tsmiView_overview and the top-level tsmiOverview both take Tl(3), so the two entries
            ' read the same.
            tsmiView_overview.Text = tlFensavo.Tl(3)
            tsmiView_o_per_day.Text = tlFensavo.Tl(685)
            tsmiView_o_per_shift.Text = tlFensavo.Tl(686)
            tsmiView_o_per_24_h.Text = tlFensavo.Tl(813)
            tsmiView_o_calendar.Text = tlFensavo.Tl(18)
            tsmiView_overview_type.Text = tlFensavo.Tl(768)    ' overview type
            tsmiView_o_type_standard.Text = tlFensavo.Tl(579)
            ' The digit 1 is appended as a literal with no space, so the caption is Tl(765)
            ' immediately followed by "1". gpbOverview_variant1 is built the same way further
            ' down, which keeps the menu and the group box consistent.
            tsmiView_o_type_variant1.Text = tlFensavo.Tl(765) & "1"
            tsmiView_site.Text = tlFensavo.Tl(420)

            ' overview
            tsmiOverview.Text = tlFensavo.Tl(3)
            tsmiOverview_category.Text = tlFensavo.Tl(332)
            tsmiOverview_department.Text = tlFensavo.Tl(2)
            ' Both part items take Tl(473) and so show identical text. The same value also forms
            ' the second half of the parts detail and parts average page headings.
            tsmiOverview_part.Text = tlFensavo.Tl(473)
            tsmiOverview_part2.Text = tlFensavo.Tl(473)
            tsmiOverview_zone.Text = tlFensavo.Tl(331)
            tsmiOverview_my_machines.Text = tlFensavo.Tl(280)
            tsmiOverview_priority.Text = tlFensavo.Tl(702)
            tsmiOverview_settings.Text = tlFensavo.Tl(45)
            'activities
            tsmiActivities.Text = tlFensavo.Tl(289)
            tsmiActivities_department.Text = tlFensavo.Tl(2)
            tsmiActivities_zone.Text = tlFensavo.Tl(331)
            tsmiActivities_category.Text = tlFensavo.Tl(332)
            tsmiActivities_my_machines.Text = tlFensavo.Tl(280)

            'report
            tsmiReport.Text = tlFensavo.Tl(34)
            ' Two values are joined by one space in a fixed order, Tl(1) then Tl(34), and that
            ' order does not change with the language. With hypothetical values "Abc" and "Def",
            ' the item reads "Abc Def".
            tsmiReport_machine.Text = tlFensavo.Tl(1) & " " & tlFensavo.Tl(34)
            tsmiReport_department.Text = tlFensavo.Tl(5781)
            tsmiReport_settings.Text = tlFensavo.Tl(5714)
            tsmiReport_shift.Text = tlFensavo.Tl(245)
            tsmiPower_bi.Text = tlFensavo.Tl(6023)

            ' help
            tsmiHelp.Text = tlFensavo.Tl(91)
            tsmiHelp_help.Text = tlFensavo.Tl(6018)
            tsmiHelp_support.Text = tlFensavo.Tl(566)
            tsmiHelp_long_distance_support.Text = tlFensavo.Tl(1078)

            ' tools
            tsmiTools.Text = tlFensavo.Tl(89)
            tsmiTools_option.Text = tlFensavo.Tl(5658)
            ' The "Fensavo ex " prefix is the same in every language; only the trailing word comes
            ' from the translation table.
            tsmiTools_fensavo_ex_admin.Text = "Fensavo ex " & tlFensavo.Tl(497)
            tsmiTools_download.Text = tlFensavo.Tl(169)

            ' log book
            tsmiLog_book.Text = tlFensavo.Tl(692)
            tsmiLog_book_open.Text = tlFensavo.Tl(691)
            tsmiChange_log.Text = tlFensavo.Tl(2215)

            ' own overview menu
            tsmiOverview_finished_orders.Text = tlFensavo.Tl(1976)
            tsmiOverview_machine.Text = tlFensavo.Tl(1977)
            tsmiOverview_running_orders.Text = tlFensavo.Tl(1978)
            tsmiOverview_scrap.Text = tlFensavo.Tl(1979)
            tsmiOwn_overview.Text = tlFensavo.Tl(2213)
            tsmiOwn_pivot_graph.Text = tlFensavo.Tl(3294)
            tsmiPivotGrid.Text = tlFensavo.Tl(6182)
            tsmiPivotGridAdd.Text = tlFensavo.Tl(506)

            ' Machine
            ' sms  email pager on drec
            gpbMachine_s_alarm_on_drec.Text = tlFensavo.Tl(851)
            ' Tl(46) labels every on/off check box in the machine settings blocks: drec, stop,
            ' block, email, SMS, pager and order ready. Changing that one entry relabels all of
            ' them at once.
            cbxMachine_s_alarm_on_drec.Text = tlFensavo.Tl(46)
            ' sms  email pager on stop machine
            gpbMachine_s_alarm_on_stop.Text = tlFensavo.Tl(852)
            cbxMachine_s_alarm_on_stop.Text = tlFensavo.Tl(46)

            ' The SMS and email start date labels share Tl(457), which also heads the start date
            ' in the work order details.
            lblMachine_e_sms_startdate.Text = tlFensavo.Tl(457)
            lblMachine_s_email_start_date.Text = tlFensavo.Tl(457)

            lblMachine_s_email1.Text = tlFensavo.Tl(95)
            lblMachine_s_email2.Text = tlFensavo.Tl(96)
            lblMachine_s_sms.Text = tlFensavo.Tl(99)

            'escalations
            lblMachine_settings.Text = tlFensavo.Tl(300)
            gbxMachine_settings_escalation.Text = tlFensavo.Tl(6050)
            cbxMachine_setting_use_escalation.Text = tlFensavo.Tl(6045)
            cbxMachine_settings_mail_on_deescalation.Text = tlFensavo.Tl(6046)
            ' Each escalation level minutes label has its own index, while the three message group
            ' labels below all take Tl(5406).
            lblMachine_setting_escalation_level1_minutes.Text = tlFensavo.Tl(6047)
            lblMachine_setting_escalation_level2_minutes.Text = tlFensavo.Tl(6048)
            lblMachine_setting_escalation_level3_minutes.Text = tlFensavo.Tl(6049)
            lblMachine_setting_level1_message_group.Text = tlFensavo.Tl(5406)
            lblMachine_setting_level2_message_group.Text = tlFensavo.Tl(5406)
            lblMachine_setting_level3_message_group.Text = tlFensavo.Tl(5406)

            ' machine calendar
            gbxMachine_calendar.Text = tlFensavo.Tl(18)
            lblMachine_calendar.Text = tlFensavo.Tl(18)
            ' Tl(269) is shared with btnMachine_s_change, so both change buttons read the same.
            btnMachine_calendar_change.Text = tlFensavo.Tl(269)


            ' email
            gpbMachine_s_alarm_email.Text = tlFensavo.Tl(262)
            ' sms
            gpbMachine_s_alarm_sms.Text = tlFensavo.Tl(263)
            ' machine block
            gpbMachine_s_machine_block.Text = tlFensavo.Tl(223)
            cbxMachine_e_block.Text = tlFensavo.Tl(46)

            cbxMachine_s_alarm_email.Text = tlFensavo.Tl(46)
            cbxMachine_s_alarm_sms.Text = tlFensavo.Tl(46)

            ' pager
            gpbMachine_s_pager.Text = tlFensavo.Tl(827)
            cbxMachine_s_pager_on_off.Text = tlFensavo.Tl(46)
            lblMachine_s_pager_id.Text = tlFensavo.Tl(829)
            lblMachine_s_pager_group.Text = tlFensavo.Tl(830)
            'Order Ready
            gpbMachine_s_order_ready.Text = tlFensavo.Tl(884)
            ' The order ready block reuses other indexes from the machine settings. Its email and
            ' SMS labels take Tl(262) and Tl(263), the email and SMS group box captions. Its pager
            ' labels take Tl(829) and Tl(830) from the pager block.
            lblMachine_s_order_ready_email.Text = tlFensavo.Tl(262)
            lblMachine_s_order_ready_min.Text = tlFensavo.Tl(883)
            lblMachine_s_order_ready_pager_group.Text = tlFensavo.Tl(830)
            lblMachine_s_order_ready_pager_id.Text = tlFensavo.Tl(829)
            lblMachine_s_order_ready_sms.Text = tlFensavo.Tl(263)
            cbxMachine_s_order_ready_on_off.Text = tlFensavo.Tl(46)

            ' setting
            gpbMachine_s_change.Text = tlFensavo.Tl(332) & " / " & tlFensavo.Tl(331)

            lblMachine_s_category.Text = tlFensavo.Tl(332)
            lblMachine_s_zone.Text = tlFensavo.Tl(331)

            btnMachine_s_change.Text = tlFensavo.Tl(269)
            ' Tl(43) and Tl(484) also label the update transactions save and cancel buttons.
            ' Tl(484) is also the caption of the work order, download and cavity reduction cancel
            ' buttons.
            btnMachine_s_save.Text = tlFensavo.Tl(43)
            btnMachine_s_cancel.Text = tlFensavo.Tl(484)

            ' stops
            lblHist_per_day_head1.Text = tlFensavo.Tl(41)     'stop
            ' The per-day and per-hour tables overlap. Cycles, good, waste and scrap use 80, 57,
            ' 58 and 59 in both, and interval uses 479 in both, while the first column and the
            ' time columns take different indexes.
            lblHist_per_day_head2.Text = tlFensavo.Tl(80)     'cycles
            lblHist_per_day_head3.Text = tlFensavo.Tl(57)     ' good
            lblHist_per_day_head4.Text = tlFensavo.Tl(58)     ' waste
            lblHist_per_day_head5.Text = tlFensavo.Tl(59)     ' scrap
            lblHist_per_day_head6.Text = tlFensavo.Tl(60)   ' run
            lblHist_per_day_head7.Text = tlFensavo.Tl(61)       ' setup
            lblHist_per_day_head8.Text = tlFensavo.Tl(62)  ' shift
            lblHist_per_day_head9.Text = tlFensavo.Tl(479)   ' interval

            lblHist_per_hour_head1.Text = tlFensavo.Tl(242)  ' stop reason
            lblHist_per_hour_head2.Text = tlFensavo.Tl(80)     ' cycles
            lblHist_per_hour_head3.Text = tlFensavo.Tl(57)     ' good
            lblHist_per_hour_head4.Text = tlFensavo.Tl(58)     ' bad
            lblHist_per_hour_head5.Text = tlFensavo.Tl(59)     ' scrap
            lblHist_per_hour_head6.Text = tlFensavo.Tl(60)     ' time
            lblHist_per_hour_head7.Text = tlFensavo.Tl(479)  ' interval

            ' transactions
            lblTransactions_head1.Text = tlFensavo.Tl(27)  ' time
            lblTransactions_head2.Text = tlFensavo.Tl(32)  ' status
            lblTransactions_head15.Text = tlFensavo.Tl(57)  ' good
            lblTransactions_head16.Text = tlFensavo.Tl(58)  ' bad
            lblTransactions_head18.Text = tlFensavo.Tl(112)  ' id
            ' lblTransactions_head20 is assigned again in the update transactions block with
            ' Tl(546). That assignment runs later, so Tl(546) is the caption that stays on screen.
            lblTransactions_head20.Text = tlFensavo.Tl(113)  ' value
            btnTransactions_show_hour.Text = tlFensavo.Tl(516) ' show

            ' parts
            ' parts selection
            gpbOverview_parts_selection.Text = tlFensavo.Tl(480)
            lblOverview_parts_head1.Text = tlFensavo.Tl(393)  ' part no
            lblOverview_parts_head2.Text = tlFensavo.Tl(67)  ' work order
            lblOverview_parts_head3.Text = tlFensavo.Tl(51)  'description
            lblOverview_parts_head4.Text = tlFensavo.Tl(481)  ' prod qty
            lblOverview_parts_head5.Text = tlFensavo.Tl(399)  ' prod time
            lblOverview_parts_head6.Text = tlFensavo.Tl(398)  ' plan time
            lblOverview_parts_head7.Text = tlFensavo.Tl(482)  ' plan cycle
            lblOverview_parts_head8.Text = tlFensavo.Tl(58)  ' waste
            lblOverview_parts_head9.Text = tlFensavo.Tl(57) ' good
            lblOverview_parts_head10.Text = tlFensavo.Tl(60)  ' run time
            lblOverview_parts_head11.Text = tlFensavo.Tl(483) ' total time
            lblOverview_parts_head12.Text = tlFensavo.Tl(59)  ' scrap
            lblOverview_parts_head13.Text = tlFensavo.Tl(658)  ' manual
            lblOverview_parts_head14.Text = tlFensavo.Tl(554)  ' rest

            ' This button takes Tl(23), while the other show buttons on the form use Tl(516).
            btnOverview_parts_show.Text = tlFensavo.Tl(23)

            ' parts average
            gpbParts_average_TAK.Text = tlFensavo.Tl(599) ' TAK
            ' These average headings share 5952 to 5954 and 599 with the parts detail TAK
            ' headings, whereas the work order details TAK block uses 1698 to 1700.
            lblParts_average_machine_eff_head.Text = tlFensavo.Tl(5952) ' machibe eff
            lblParts_average_machine_speed_head.Text = tlFensavo.Tl(5953) ' speed
            lblParts_average_quality_head.Text = tlFensavo.Tl(5954) ' Quality
            lblParts_average_TAK_head.Text = tlFensavo.Tl(599) ' TAK

            'updated transactions 
            lblUpdate_transactions_record_nr_head.Text = tlFensavo.Tl(177) ' recort nr
            lblUpdate_transactions_company_id_head.Text = tlFensavo.Tl(178) ' company id
            lblUpdate_transactions_machine_head.Text = tlFensavo.Tl(1) ' machine
            lblUpdate_transactions_trans_time_head.Text = tlFensavo.Tl(180) 'trans time
            lblUpdate_transactions_status_head.Text = tlFensavo.Tl(32) 'status
            ' The caption is the first value, a space, then the second value in parentheses:
            ' hypothetical "Abc" and "Def" give "Abc (Def)". The second counter heading follows
            ' the same pattern with Tl(185) and Tl(64).
            lblUpdate_transactions_counter1_head.Text = tlFensavo.Tl(182) & " (" & tlFensavo.Tl(56) & ")"  'counter (good)
            lblUpdate_transactions_counter2_head.Text = tlFensavo.Tl(185) & " (" & tlFensavo.Tl(64) & ")" 'counter (bad)
            lblUpdate_transactions_rtime_head.Text = tlFensavo.Tl(187) 'rtime
            lblUpdate_transactions_time_stop_head.Text = tlFensavo.Tl(127) 'time stop
            lblUpdate_transactions_stop_head.Text = tlFensavo.Tl(421) '(stopp)
            lblUpdate_transactions_stop_reason_head.Text = tlFensavo.Tl(423)
            lblUpdate_transactions_prod_order_head.Text = tlFensavo.Tl(192) '(prod order)
            lblUpdate_transactions_response_time_head.Text = tlFensavo.Tl(195) '(response time)
            lblUpdate_transactions_shift_head.Text = tlFensavo.Tl(245) '(shift)
            ' This second assignment replaces the Tl(113) set in the transactions block. Moving
            ' either block would change which text the label ends up with.
            lblTransactions_head20.Text = tlFensavo.Tl(546) 'value
            btnUpdate_transactions_save.Text = tlFensavo.Tl(43) 'save
            btnUpdate_transactions_cancel.Text = tlFensavo.Tl(484) 'cancel

            'report
            lblChoose_report.Text = tlFensavo.Tl(476)
            btnReport_choose.Text = tlFensavo.Tl(172)

            'work order
            lblWork_order_card_no_head.Text = tlFensavo.Tl(502) 'card no
            lblWork_order_cavity_head.Text = tlFensavo.Tl(68) ' cavity
            lblWork_order_cavity_reduction_head.Text = tlFensavo.Tl(388) ' cavity reduction
            ' The trailing " *" is fixed text appended after the order number value.
            lblWork_order_number_head.Text = tlFensavo.Tl(67) & " *" 'order number
            lblWork_order_number_of_pack_head.Text = tlFensavo.Tl(738) 'number of pack
            lblWork_order_part_desc_head.Text = tlFensavo.Tl(500) ' part desciption
            lblWork_order_part_head.Text = tlFensavo.Tl(393) ' part
            ' This heading is a fixed literal rather than a value from tlFensavo, so it reads the
            ' same in every language.
            lblWork_order_passning_head.Text = "Passning"
            lblWork_order_planned_cycle_time_head.Text = tlFensavo.Tl(207) ' planed cycle timme
            lblWork_order_planned_qty_head.Text = tlFensavo.Tl(503) 'planned qty
            lblWork_order_quality_head.Text = tlFensavo.Tl(26) 'quality
            lblWork_order_card_no_head.Text = tlFensavo.Tl(502) 'card no
            lblWork_order_full_scrap_qty_head.Text = tlFensavo.Tl(668) 'full scrap qty
            lblWork_order_tool_id_head.Text = tlFensavo.Tl(496) 'tool id
            lblWork_order_document_group_head.Text = tlFensavo.Tl(972) ' document group
            lblWork_order_quality_interval_head.Text = tlFensavo.Tl(973) 'Quality Interval
            btnWork_order_cancel.Text = tlFensavo.Tl(484)
            btnWork_order_finish.Text = tlFensavo.Tl(495)


            ' activities
            lblActivities_department.Text = tlFensavo.Tl(2)  ' department
            ' Tl(24) and Tl(86) are joined by one space. Tl(24) on its own is also the caption of
            ' gpbParts_average_chosen_orders.
            lblActivities_head1.Text = tlFensavo.Tl(24) & " " & tlFensavo.Tl(86) ' order start
            lblActivities_head2.Text = tlFensavo.Tl(1) ' machine
            lblActivities_head3.Text = tlFensavo.Tl(503) ' planned qty
            lblActivities_head4.Text = tlFensavo.Tl(550) ' actual qty
            lblActivities_head5.Text = tlFensavo.Tl(397) ' work order time
            lblActivities_head6.Text = tlFensavo.Tl(67) & " / " & tlFensavo.Tl(393) ' work order / part
            lblActivities_head7.Text = tlFensavo.Tl(32) ' status
            btnActivities_show.Text = tlFensavo.Tl(516) ' visa

            ' download
            lblDownload_head.Text = tlFensavo.Tl(584) & " " & tlFensavo.Tl(585) ' ladda ner webben
            btnDownload_cancel.Text = tlFensavo.Tl(484)
            btnDownload_download.Text = tlFensavo.Tl(584)
            btnDownload_delete_start_ini.Text = tlFensavo.Tl(672) ' reset start ini

            'work orders details
            lblWork_order_details_head.Text = tlFensavo.Tl(309) & " " & tlFensavo.Tl(66) ' order number  details
            'step 1

            gpbWork_order_details_order_info.Text = tlFensavo.Tl(309) & " " & tlFensavo.Tl(440) ' order information
            lblWork_orders_details_work_order_no_head.Text = tlFensavo.Tl(309) '  order number

            lblWork_orders_details_machine_id_head.Text = tlFensavo.Tl(1) 'machine id
            lblWork_orders_details_part_no_head.Text = tlFensavo.Tl(393) ' part number
            lblWork_orders_details_insats_head.Text = tlFensavo.Tl(646) '   insert

            lblWork_order_details_card_no_head.Text = tlFensavo.Tl(502)  'card no
            lblWork_orders_details_cavity_reduction_head.Text = tlFensavo.Tl(1537) 'cavity-reduction
            lblWork_orders_details_part_desc_head.Text = tlFensavo.Tl(394) 'part description
            lblWork_orders_details_revision_head.Text = tlFensavo.Tl(657) 'revision  
            lblWork_orders_details_op_number_head.Text = tlFensavo.Tl(603) 'op number

            ' quantity
            gpbWork_order_details_quantity.Text = tlFensavo.Tl(574) 'qty
            lblWork_orders_details_good_qty_order_head.Text = tlFensavo.Tl(666) '   accumulated good 
            lblWork_orders_details_plan_qty_head.Text = tlFensavo.Tl(481)  ' planned qty
            lblWork_orders_details_man_qty_head.Text = tlFensavo.Tl(658) 'manual qty 
            lblWork_orders_details_rest_qty_head.Text = tlFensavo.Tl(550) 'rest qty

            ' time
            gpbWork_order_details_time.Text = tlFensavo.Tl(27) ' time
            lblWork_order_details_total_time_head.Text = tlFensavo.Tl(400) ' total time
            lblWork_order_details_total_stop_time_head.Text = tlFensavo.Tl(217) 'total stop time
            lblWork_order_details_total_run_time_head.Text = tlFensavo.Tl(659) ' total run time

            ' TAK
            gpbWork_order_details_TAK.Text = tlFensavo.Tl(599) 'TAK
            lblWork_order_details_TAK_TAK_head.Text = tlFensavo.Tl(599)
            lblWork_order_details_TAK_machine_eff_head.Text = tlFensavo.Tl(1698) 'machine eff
            lblWork_order_details_TAK_speed_head.Text = tlFensavo.Tl(1699) 'speed
            lblWork_order_details_TAK_quality_head.Text = tlFensavo.Tl(1700) 'quality

            ' start and stop date
            lblWork_orders_details_start_date_head.Text = tlFensavo.Tl(457) 'start date
            ' The heading becomes Tl(52) followed by Tl(1538) in parentheses, for example "Abc
            ' (Def)" for hypothetical values.
            lblWork_orders_details_stop_date_head.Text = tlFensavo.Tl(52) & " (" & tlFensavo.Tl(1538) & ")" 'stop date

            ' cycle time'
            gpbWork_order_details_cycle_time.Text = tlFensavo.Tl(222) 'cycle time
            lblWork_orders_details_plan_cycle_time_head1.Text = tlFensavo.Tl(607) 'plan  cycle time
            lblWork_orders_details_real_cycle_time_head.Text = tlFensavo.Tl(636) 'real cycle time

            ' scrap
            gpbWork_order_details_scrap.Text = tlFensavo.Tl(65) 'scrap
            lblWork_order_details_scrap_no_head.Text = tlFensavo.Tl(574)

            ' setup time

            gpbWork_order_details_setup_time.Text = tlFensavo.Tl(1324) 'setup time
            ' The planned and real setup headings reuse Tl(607) and Tl(636), the same indexes as
            ' the planned and real cycle time headings just above.
            lblWork_order_details_setup_time_planned_head.Text = tlFensavo.Tl(607) 'planned
            lblWork_order_details_setup_time_real_head.Text = tlFensavo.Tl(636) 'real
            lblWork_order_details_setup_time_emp_start_wo_head.Text = tlFensavo.Tl(1534) 'emp start wo
            lblWork_order_details_setup_time_first_piece_time_head.Text = tlFensavo.Tl(1535) 'first piece time
            lblWork_order_details_setup_time_emp_end_wo_head.Text = tlFensavo.Tl(1536) 'emp end wo
            lblWork_order_details_setup_time_setup_type_head.Text = tlFensavo.Tl(361) 'setup type
            lblWork_order_details_setup_time_setup_note_head.Text = tlFensavo.Tl(115) 'setup note

            'tool
            gpbWork_order_details_tool.Text = tlFensavo.Tl(704) 'tool
            lblWork_order_details_tool_id_head.Text = tlFensavo.Tl(777) '  tool id
            lblWork_order_details_mother_tool_id_head.Text = tlFensavo.Tl(1539) 'mother tool id

            'GPH overview
            ' current shift
            gpbGPH_overview_current_shift.Text = tlFensavo.Tl(727) & " " & tlFensavo.Tl(245)
            ' Despite the gpb prefix on every name, each of the current shift, week summary and
            ' totals sections gets the same three kinds of caption: shift code (not in totals),
            ' GPH and target.
            gpbGPH_overview_shift_code1.Text = tlFensavo.Tl(250) 'shift code
            gpbGPH_overview_GPH1.Text = "GPH" & " " & tlFensavo.Tl(728) 'Goods per hour
            ' The target caption is the fixed "GPH", Tl(197) and Tl(725), each separated by a
            ' single space. Only the two inner values change with the language, and the week
            ' summary and totals copies are built identically.
            gpbGPH_overview_shift_target1.Text = "GPH" & " " & tlFensavo.Tl(197) & " " & tlFensavo.Tl(725)

            ' Weekly summary
            gpbGPH_overview_week_summary.Text = tlFensavo.Tl(129) & " " & tlFensavo.Tl(726)
            'shift
            gpbGPH_overview_shift_code2.Text = tlFensavo.Tl(250) 'shift code
            gpbGPH_overview_GPH2.Text = "GPH" & " " & tlFensavo.Tl(728) 'Goods per hour
            gpbGPH_overview_shift_target2.Text = "GPH" & " " & tlFensavo.Tl(197) & " " & tlFensavo.Tl(725)

            ' totals
            gpbGPH_overview_totals.Text = tlFensavo.Tl(726)
            gpbGPH_overview_GPH_total.Text = "GPH" & " " & tlFensavo.Tl(728) 'Goods per hour
            gpbGPH_overview_target_total.Text = "GPH" & " " & tlFensavo.Tl(197) & " " & tlFensavo.Tl(725)

            ' overview variant 1
            gpbOverview_variant1.Text = tlFensavo.Tl(765) & "1" ' overview variant 1
            lblOverview_variant1_1_head.Text = tlFensavo.Tl(479)
            lblOverview_variant1_stop_machine_head.Text = tlFensavo.Tl(1)
            lblOverview_variant1_stop_stop_head.Text = tlFensavo.Tl(92)

            lblOverview_variant1_2_head.Text = tlFensavo.Tl(761) ' KPI setting
            lblOverview_variant1_KPI_description_head.Text = tlFensavo.Tl(19)
            lblOverview_variant1_KPI_description_head2.Text = tlFensavo.Tl(19)
            ' Both KPI picture headings are blanked on every call, so any text placed there
            ' earlier does not survive a retranslation.
            lblOverview_variant1_KPI_pic_head.Text = ""
            lblOverview_variant1_KPI_pic_head2.Text = ""

            ' Tl(1640) heads this section and the EE percent column, and it is also the caption of
            ' lblOverview_heading13.
            lblOverview_variant1_3_head.Text = tlFensavo.Tl(1640)
            lblOverview_variant1_EE_Machine_id_head.Text = tlFensavo.Tl(1)
            lblOverview_variant1_EE_persent_head.Text = tlFensavo.Tl(1640)

            ' cavity halted
            btnCavity_reduction_cancel.Text = tlFensavo.Tl(484) 'cancel
            btnCavity_reduction_close.Text = tlFensavo.Tl(792) 'close
            btnCavity_reduction_open.Text = tlFensavo.Tl(691) 'open
            btnCavity_reduction_watch.Text = tlFensavo.Tl(821) 'watch 

            ' planned running finished
            lblWork_order_p_r_f_planned_head.Text = tlFensavo.Tl(811) 'planned
            lblWork_order_p_r_f_running_head.Text = tlFensavo.Tl(491) 'running
            lblWork_order_p_r_f_finished_head.Text = tlFensavo.Tl(809) 'finished

            'parts
            lblParts_head.Text = tlFensavo.Tl(392) 'parts
            'selection
            gpbParts_selection.Text = tlFensavo.Tl(480)
            ' Each selection label joins a field value with a range value through LCase, so only
            ' the second part is forced to lower case: hypothetical "Abc" and "Def" give "Abc
            ' def". The from-labels below pair with Tl(77), and most to-labels pair with Tl(78).
            lblParts_selection_part_no_from.Text = tlFensavo.Tl(393) & " " & LCase(tlFensavo.Tl(77))
            lblParts_selection_part_no_to.Text = tlFensavo.Tl(393) & " " & LCase(tlFensavo.Tl(78))
            lblParts_selection_work_order_no_from.Text = tlFensavo.Tl(309) & " " & LCase(tlFensavo.Tl(77))
            lblParts_selection_work_order_no_to.Text = tlFensavo.Tl(309) & " " & LCase(tlFensavo.Tl(78))
            lblParts_selection_tool_id_from.Text = tlFensavo.Tl(777) & " " & LCase(tlFensavo.Tl(77))
            lblParts_selection_tool_id_to.Text = tlFensavo.Tl(777) & " " & LCase(tlFensavo.Tl(78))
            lblParts_selection_start_date.Text = tlFensavo.Tl(52) & " " & LCase(tlFensavo.Tl(77))
            lblParts_selection_stop_date.Text = tlFensavo.Tl(52) & " " & LCase(tlFensavo.Tl(1742))
            lblParts_selection_machine_id_from.Text = tlFensavo.Tl(1) & " " & LCase(tlFensavo.Tl(77))
            lblParts_selection_machine_id_to.Text = tlFensavo.Tl(1) & " " & LCase(tlFensavo.Tl(78))
            lblParts_selection_op_number_from.Text = tlFensavo.Tl(603) & " " & LCase(tlFensavo.Tl(77))
            lblParts_selection_op_number_to.Text = tlFensavo.Tl(603) & " " & LCase(tlFensavo.Tl(78))
            lblParts_selection_setup_type_from.Text = tlFensavo.Tl(1442) & " " & LCase(tlFensavo.Tl(77))
            lblParts_selection_setup_type_to.Text = tlFensavo.Tl(1442) & " " & LCase(tlFensavo.Tl(78))
            btnPart_selection_show.Text = tlFensavo.Tl(516)

            ' parts details
            gpbParts_detail_TAK.Text = tlFensavo.Tl(599) 'TAK
            ' The page heading joins Tl(66) and Tl(473) with " - ". The parts average heading uses
            ' the same separator with Tl(1320) in front.
            lblParts_detail_head.Text = tlFensavo.Tl(66) & " - " & tlFensavo.Tl(473) 'detailer - Part
            lblParts_detail_work_order_no_head.Text = tlFensavo.Tl(67) 'worker order
            lblParts_detail_op_no_head.Text = tlFensavo.Tl(603) 'op no
            lblParts_detail_machine_id_head.Text = tlFensavo.Tl(1) 'machine id
            lblParts_detail_card_no_head.Text = tlFensavo.Tl(502) 'card no
            lblParts_detail_cavity_reduction_head.Text = tlFensavo.Tl(388) 'Cavity reduction
            lblParts_detail_part_no_head.Text = tlFensavo.Tl(393) 'part no
            lblParts_detail_part_description_head.Text = tlFensavo.Tl(394) 'part description 
            lblParts_detail_start_date_head.Text = tlFensavo.Tl(50) 'start date
            lblParts_detail_stop_date_head.Text = tlFensavo.Tl(458) 'stop date
            lblParts_detail_tool_id_head.Text = tlFensavo.Tl(777) 'tool id
            lblParts_detail_mother_form_head.Text = tlFensavo.Tl(1539) 'mother tool 
            lblParts_detail_machine_eff_head.Text = tlFensavo.Tl(5952) 'machine eff
            lblParts_detail_speed_head.Text = tlFensavo.Tl(5953) 'speed
            lblParts_detail_quality_head.Text = tlFensavo.Tl(5954) 'Quality
            lblParts_detail_TAK_head.Text = tlFensavo.Tl(599) 'TAK
            lblParts_detail_planned_qty_head.Text = tlFensavo.Tl(1227) 'planned qty
            lblParts_detail_good_qty_head.Text = tlFensavo.Tl(581) 'good qty
            lblParts_detail_erp_qty_head.Text = tlFensavo.Tl(1697) 'erp qty
            ' LCase is applied to each of the last two values separately, while the next label
            ' lowercases the joined string. Both give the same text because LCase leaves the space
            ' alone: LCase("Abc" & " " & "Def") and LCase("Abc") & " " & LCase("Def") both yield
            ' "abc def".
            lblParts_detail_tot_time_head.Text = tlFensavo.Tl(636) & " " & LCase(tlFensavo.Tl(1395)) & " " & LCase(tlFensavo.Tl(564)) 'Total real time
            lblParts_detail_plan_time_head.Text = tlFensavo.Tl(1533) & " " & LCase(tlFensavo.Tl(1395) & " " & tlFensavo.Tl(564)) 'planned time
            lblParts_detail_plan_unit_time_head.Text = tlFensavo.Tl(966) 'plan unit time
            lblParts_detail_real_unit_time_head.Text = tlFensavo.Tl(636) & " " & LCase(tlFensavo.Tl(1523)) ' real unit time
            lblParts_detail_machine_qty_head.Text = tlFensavo.Tl(1743) ' machine qty
            lblParts_detail_scrap_qty_head.Text = tlFensavo.Tl(554) ' scrap qty
            lblParts_detail_erp_scrap_qty_head.Text = tlFensavo.Tl(1635) '  erp scrap qty
            lblParts_detail_setup_planned_head.Text = tlFensavo.Tl(1508) 'planed
            lblParts_detail_setup_real_head.Text = tlFensavo.Tl(661) 'real
            lblParts_detail_setup_order_started_by_head.Text = tlFensavo.Tl(1534) 'order started by
            lblParts_detail_setup_first_piece_time_head.Text = tlFensavo.Tl(1535) ' first piece time
            lblParts_detail_setup_order_ended_by_head.Text = tlFensavo.Tl(1536) 'order ended by
            lblParts_detail_setup_emp_first_piece_wo_head.Text = tlFensavo.Tl(1542) 'emp first piece wo
            ' The setup note heading joins Tl(1384) and Tl(638) with a space, and Tl(1384) alone
            ' is the caption of gpbParts_average_setup.
            lblParts_detail_setup_note_head.Text = tlFensavo.Tl(1384) & " " & tlFensavo.Tl(638) 'Set up note
            lblParts_detail_setup_type_head.Text = tlFensavo.Tl(1442) 'setup type


            'average 
            lblParts_average_head.Text = tlFensavo.Tl(1320) & " - " & tlFensavo.Tl(473) 'avarage - Part
            'parts_average_sekectoion
            gpbParts_average_chosen_orders.Text = tlFensavo.Tl(24) 'chosen oders
            lblParts_average_work_order_no_head.Text = tlFensavo.Tl(67) 'work order no
            lblParts_average_part_no_head.Text = tlFensavo.Tl(393) 'part no
            gpbParts_average_qty.Text = tlFensavo.Tl(574) 'qty
            lblParts_average_total_planned_qty_head.Text = tlFensavo.Tl(1395) & " " & tlFensavo.Tl(1227) ' total planned qty 
            lblParts_average_total_good_qty_head.Text = tlFensavo.Tl(581) ' total good qty
            lblParts_average_total_erp_qty_head.Text = tlFensavo.Tl(1395) & " " & tlFensavo.Tl(1633) ' total erp qty
            gpbParts_average_scrap.Text = tlFensavo.Tl(65) ' scrap
            ' This heading starts with Tl(1320), like the parts average page heading, while the
            ' other totals in this block start with Tl(1395).
            lblParts_average_total_scrap_qty_head.Text = tlFensavo.Tl(1320) & " " & LCase(tlFensavo.Tl(554)) ' total scrap qty
            lblParts_average_total_erp_scrap_qty_head.Text = tlFensavo.Tl(1395) & " " & tlFensavo.Tl(1635) ' total erp scrap qty
            gpbParts_average_time.Text = tlFensavo.Tl(27) ' time
            lblParts_average_total_planned_time_head.Text = tlFensavo.Tl(1395) & " " & tlFensavo.Tl(398) ' total planned time
            lblParts_average_total_time_head.Text = tlFensavo.Tl(400) ' total time
            lblParts_average_average_planned_unit_time_head.Text = tlFensavo.Tl(1651) ' average planned unit time
            lblParts_average_average_real_unit_time_head.Text = tlFensavo.Tl(1652) ' average real unit time
            gpbParts_average_setup.Text = tlFensavo.Tl(1384) 'Set up
            lblParts_average_average_planned_setup_head.Text = tlFensavo.Tl(1653) ' average planned setup
            lblParts_average_average_real_setup_head.Text = tlFensavo.Tl(1654) ' average real setup
            ' The result is Tl(1320), a space, the lowercased Tl(65), then a literal "%".
            ' Hypothetical "Abc" and "Def" give "Abc def%".
            lblParts_average_total_scrap_percent_head.Text = tlFensavo.Tl(1320) & " " & LCase(tlFensavo.Tl(65)) & "%" ' total scrap %
            ' These four headings belong to the parts detail page even though they are set inside
            ' the average block.
            lblParts_detail_planned_cycle_time_head.Text = tlFensavo.Tl(207) ' planned cycle time
            lblParts_detail_machine_cycles_head.Text = tlFensavo.Tl(1) & " " & LCase(tlFensavo.Tl(80)) 'machine cycles
            lblParts_detail_real_cycle_time_head.Text = tlFensavo.Tl(636) & " " & LCase(tlFensavo.Tl(222)) 'real cycle time
            lblParts_detail_cavities_head.Text = tlFensavo.Tl(106) 'cavities 
            lblParts_average_average_planned_cycle_time_head.Text = tlFensavo.Tl(1695) 'pclt
            lblParts_average_average_real_cycle_time.Text = tlFensavo.Tl(1696) 'rclt
            ' This average heading joins Tl(1) with the lowercased quantity value Tl(574) rather
            ' than using a produced-quantity index of its own.
            lblParts_average_total_produced_qty_head.Text = tlFensavo.Tl(1) & " " & LCase(tlFensavo.Tl(574)) 'qty
            gpbParts_detail_quantity.Text = tlFensavo.Tl(574)
            gpbParts_detail_time.Text = tlFensavo.Tl(27)
            gpbParts_detail_scrap.Text = tlFensavo.Tl(65)
            gpbParts_detail_setup.Text = tlFensavo.Tl(1324)
            gpbParts_detail_order_tool.Text = tlFensavo.Tl(496)
            gpbParts_detail_order_info.Text = tlFensavo.Tl(586)

            ' Tl(1701) and Tl(1716) are used only by these two parts detail labels.
            lblParts_detail_runtime_machine_head.Text = tlFensavo.Tl(1701)
            lblParts_detail_stoptime_during_prod_time_head.Text = tlFensavo.Tl(1716)

            'menu add overview
            tsmiOverview_machine_add.Text = tlFensavo.Tl(506)
            tsmiOverview_finished_orders_add.Text = tlFensavo.Tl(506)
            tsmiOverview_running_orders_add.Text = tlFensavo.Tl(506)
            tsmiOverview_scrap_add.Text = tlFensavo.Tl(506)
            tsmiAdd_own_overview.Text = tlFensavo.Tl(506)
            tsmiOwn_pivot_graph_add.Text = tlFensavo.Tl(506)

            ' customer Sheet form
            tsmiAdmin_customerspecific_menu.Text = tlFensavo.Tl(6191)
            tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no.Text = tlFensavo.Tl(6186)
            tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag.Text = tlFensavo.Tl(6763)
            tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify.Text = tlFensavo.Tl(7217)

        Catch ex As Exception
            ' The error path passes the message and a date-time format pattern to logg, leaves a
            ' log breadcrumb, then reports to bugsnagClient. Because nothing is rethrown, the
            ' caller carries on with whatever captions were written before the failure.
            logg("Error in translate_form(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred in frmClient - translate_form", Bugsnag.BreadcrumbType.Log, Nothing)
            ' Notify receives the exception object itself, so the report carries its type and
            ' stack trace, not only the message text passed to logg.
            bugsnagClient.Notify(ex)
        End Try

    End Sub
#End Region

End Class
