Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'OBS: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        CType(Me.picTransactions_flag15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions14.SuspendLayout()
        CType(Me.picTransactions_flag14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions13.SuspendLayout()
        CType(Me.picTransactions_flag13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions12.SuspendLayout()
        CType(Me.picTransactions_flag12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions11.SuspendLayout()
        CType(Me.picTransactions_flag11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions10.SuspendLayout()
        CType(Me.picTransactions_flag10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions9.SuspendLayout()
        CType(Me.picTransactions_flag9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions8.SuspendLayout()
        CType(Me.picTransactions_flag8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions7.SuspendLayout()
        CType(Me.picTransactions_flag7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions6.SuspendLayout()
        CType(Me.picTransactions_flag6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions5.SuspendLayout()
        CType(Me.picTransactions_flag5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions4.SuspendLayout()
        CType(Me.picTransactions_flag4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions3.SuspendLayout()
        CType(Me.picTransactions_flag3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions2.SuspendLayout()
        CType(Me.picTransactions_flag2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransactions1.SuspendLayout()
        CType(Me.picTransactions_flag1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_ss1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransactions_sr1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.gpbTransaction.SuspendLayout()
        CType(Me.picTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpUpdate_transaction.SuspendLayout()
        Me.gpbUpdate_transaction.SuspendLayout()
        Me.gpbUpdate_transaction_head.SuspendLayout()
        CType(Me.picUpdate_transaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStatistics_stop_reason.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.chStop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.chStop_reason.SuspendLayout()
        CType(Me.chStat_stop_reason_machine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.chStat_stop_reason_machine.SuspendLayout()
        Me.gpbStatistics_stopreason.SuspendLayout()
        CType(Me.picStatistics_stop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStatistics_machine_eff.SuspendLayout()
        Me.tblpStat_machine_eff.SuspendLayout()
        CType(Me.chMachine_eff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.chMachine_eff.SuspendLayout()
        CType(Me.chMachine_eff2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.chMachine_eff2.SuspendLayout()
        Me.gpbStat_machine_eff.SuspendLayout()
        CType(Me.picStat_machine_eff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpReports.SuspendLayout()
        Me.gpbReports_head.SuspendLayout()
        CType(Me.picReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpWork_order.SuspendLayout()
        Me.gpbWork_order.SuspendLayout()
        CType(Me.dgvWork_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbWork_order_head.SuspendLayout()
        CType(Me.picWork_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpWorkorder_details.SuspendLayout()
        Me.tblpWorkorder_details.SuspendLayout()
        Me.gpbWork_order_details_order_info.SuspendLayout()
        Me.gpbWork_order_details_setup_time.SuspendLayout()
        Me.gpbWork_order_details_tool.SuspendLayout()
        Me.gpbWork_order_details_cycle_time.SuspendLayout()
        Me.gpbWork_order_details_scrap.SuspendLayout()
        Me.gpbWork_order_details_time.SuspendLayout()
        Me.gpbWork_order_details_TAK.SuspendLayout()
        Me.gpbWork_order_details_quantity.SuspendLayout()
        Me.gpbwork_order_details.SuspendLayout()
        CType(Me.picWork_order_detail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpWork_order_p_r_f.SuspendLayout()
        Me.tblpWorkorder.SuspendLayout()
        Me.gpbWork_order_p_r_f_finished.SuspendLayout()
        CType(Me.dgvWork_order_p_r_f_finished, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbWork_order_p_r_f_running.SuspendLayout()
        CType(Me.dgvWork_order_p_r_f_running, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbWork_order_p_r_f_planned.SuspendLayout()
        CType(Me.dgvWork_order_p_r_f_planned, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbWork_order_p_r_f_head.SuspendLayout()
        CType(Me.picWork_order_p_r_f, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpMachine_settings.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.gpbMachine_s_alarm_on_drec.SuspendLayout()
        Me.gpbMachine_s_alarm_on_stop.SuspendLayout()
        Me.gpbMachine_s_pager.SuspendLayout()
        Me.gpbMachine_s_order_ready.SuspendLayout()
        Me.gpbMachine_s_machine_block.SuspendLayout()
        Me.gpbMachine_s_alarm_email.SuspendLayout()
        Me.gpbMachine_s_alarm_sms.SuspendLayout()
        Me.gbxMachine_settings_escalation.SuspendLayout()
        CType(Me.nudMachine_setting_escalation_level3_minutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMachine_setting_escalation_level2_minutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMachine_setting_escalation_level1_minutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxMachine_calendar.SuspendLayout()
        Me.gpbMachine_s_change.SuspendLayout()
        Me.gpbMachine_settings_head.SuspendLayout()
        CType(Me.picMachine_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpDownload.SuspendLayout()
        Me.gpbDownload.SuspendLayout()
        CType(Me.picDownload, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpProxy_settings.SuspendLayout()
        Me.gpbProxy_settings.SuspendLayout()
        Me.gpbProxy_settings_head.SuspendLayout()
        CType(Me.picProxy_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpLogin.SuspendLayout()
        Me.gpbLogin_head.SuspendLayout()
        CType(Me.picLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLogin.SuspendLayout()
        CType(Me.picLogin_ger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogin_eng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogin_sweden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpCavity_reduction.SuspendLayout()
        Me.gpbCavity_reduction.SuspendLayout()
        Me.gpbCavity_reduction72.SuspendLayout()
        Me.gpbCavity_reduction71.SuspendLayout()
        Me.gpbCavity_reduction70.SuspendLayout()
        Me.gpbCavity_reduction64.SuspendLayout()
        Me.gpbCavity_reduction69.SuspendLayout()
        Me.gpbCavity_reduction68.SuspendLayout()
        Me.gpbCavity_reduction63.SuspendLayout()
        Me.gpbCavity_reduction62.SuspendLayout()
        Me.gpbCavity_reduction61.SuspendLayout()
        Me.gpbCavity_reduction60.SuspendLayout()
        Me.gpbCavity_reduction67.SuspendLayout()
        Me.gpbCavity_reduction59.SuspendLayout()
        Me.gpbCavity_reduction66.SuspendLayout()
        Me.gpbCavity_reduction58.SuspendLayout()
        Me.gpbCavity_reduction56.SuspendLayout()
        Me.gpbCavity_reduction55.SuspendLayout()
        Me.gpbCavity_reduction54.SuspendLayout()
        Me.gpbCavity_reduction48.SuspendLayout()
        Me.gpbCavity_reduction47.SuspendLayout()
        Me.gpbCavity_reduction53.SuspendLayout()
        Me.gpbCavity_reduction52.SuspendLayout()
        Me.gpbCavity_reduction51.SuspendLayout()
        Me.gpbCavity_reduction50.SuspendLayout()
        Me.gpbCavity_reduction46.SuspendLayout()
        Me.gpbCavity_reduction45.SuspendLayout()
        Me.gpbCavity_reduction44.SuspendLayout()
        Me.gpbCavity_reduction43.SuspendLayout()
        Me.gpbCavity_reduction42.SuspendLayout()
        Me.gpbCavity_reduction40.SuspendLayout()
        Me.gpbCavity_reduction32.SuspendLayout()
        Me.gpbCavity_reduction39.SuspendLayout()
        Me.gpbCavity_reduction31.SuspendLayout()
        Me.gpbCavity_reduction38.SuspendLayout()
        Me.gpbCavity_reduction37.SuspendLayout()
        Me.gpbCavity_reduction36.SuspendLayout()
        Me.gpbCavity_reduction35.SuspendLayout()
        Me.gpbCavity_reduction34.SuspendLayout()
        Me.gpbCavity_reduction30.SuspendLayout()
        Me.gpbCavity_reduction29.SuspendLayout()
        Me.gpbCavity_reduction28.SuspendLayout()
        Me.gpbCavity_reduction27.SuspendLayout()
        Me.gpbCavity_reduction26.SuspendLayout()
        Me.gpbCavity_reduction24.SuspendLayout()
        Me.gpbCavity_reduction23.SuspendLayout()
        Me.gpbCavity_reduction22.SuspendLayout()
        Me.gpbCavity_reduction21.SuspendLayout()
        Me.gpbCavity_reduction20.SuspendLayout()
        Me.gpbCavity_reduction19.SuspendLayout()
        Me.gpbCavity_reduction18.SuspendLayout()
        Me.gpbCavity_reduction16.SuspendLayout()
        Me.gpbCavity_reduction15.SuspendLayout()
        Me.gpbCavity_reduction14.SuspendLayout()
        Me.gpbCavity_reduction12.SuspendLayout()
        Me.gpbCavity_reduction13.SuspendLayout()
        Me.gpbCavity_reduction11.SuspendLayout()
        Me.gpbCavity_reduction10.SuspendLayout()
        Me.gpbCavity_reduction8.SuspendLayout()
        Me.gpbCavity_reduction65.SuspendLayout()
        Me.gpbCavity_reduction49.SuspendLayout()
        Me.gpbCavity_reduction57.SuspendLayout()
        Me.gpbCavity_reduction33.SuspendLayout()
        Me.gpbCavity_reduction25.SuspendLayout()
        Me.gpbCavity_reduction41.SuspendLayout()
        Me.gpbCavity_reduction17.SuspendLayout()
        Me.gpbCavity_reduction9.SuspendLayout()
        Me.gpbCavity_reduction7.SuspendLayout()
        Me.gpbCavity_reduction6.SuspendLayout()
        Me.gpbCavity_reduction5.SuspendLayout()
        Me.gpbCavity_reduction3.SuspendLayout()
        Me.gpbCavity_reduction2.SuspendLayout()
        Me.gpbCavity_reduction4.SuspendLayout()
        Me.gpbCavity_reduction1.SuspendLayout()
        Me.gpbCavity_reduction_head.SuspendLayout()
        CType(Me.picCavity_reduction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpCavity_history.SuspendLayout()
        Me.gpbCavity_history_head.SuspendLayout()
        CType(Me.picCavity_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCavity_history.SuspendLayout()
        CType(Me.dgvCavity_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpActivities.SuspendLayout()
        Me.pnlActivities20.SuspendLayout()
        Me.pnlActivities19.SuspendLayout()
        Me.pnlActivities18.SuspendLayout()
        Me.pnlActivities17.SuspendLayout()
        Me.pnlActivities16.SuspendLayout()
        Me.pnlActivities15.SuspendLayout()
        Me.pnlActivities14.SuspendLayout()
        Me.pnlActivities13.SuspendLayout()
        Me.pnlActivities12.SuspendLayout()
        Me.pnlActivities11.SuspendLayout()
        Me.pnlActivities10.SuspendLayout()
        Me.pnlActivities9.SuspendLayout()
        Me.pnlActivities8.SuspendLayout()
        Me.pnlActivities2.SuspendLayout()
        Me.pnlActivities3.SuspendLayout()
        Me.pnlActivities4.SuspendLayout()
        Me.pnlActivities5.SuspendLayout()
        Me.pnlActivities6.SuspendLayout()
        Me.pnlActivities7.SuspendLayout()
        Me.pnlActivities1.SuspendLayout()
        Me.pnlActivities_head.SuspendLayout()
        Me.gpbActivities.SuspendLayout()
        CType(Me.picActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpGPHOverview.SuspendLayout()
        Me.gpbGPH_overview_totals.SuspendLayout()
        Me.gpbGPH_overview_target_total.SuspendLayout()
        Me.gpbGPH_overview_GPH_total.SuspendLayout()
        Me.gpbTarget_head.SuspendLayout()
        CType(Me.picTarget, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGPH_overview_week_summary.SuspendLayout()
        Me.gpbGPH_overview_shift_target2.SuspendLayout()
        Me.gpbGPH_overview_GPH2.SuspendLayout()
        Me.gpbGPH_overview_shift_code2.SuspendLayout()
        Me.gpbGPH_overview_current_shift.SuspendLayout()
        Me.gpbGPH_overview_shift_code1.SuspendLayout()
        Me.gpbGPH_overview_shift_target1.SuspendLayout()
        Me.gpbGPH_overview_GPH1.SuspendLayout()
        Me.tabpOverview_all_running_orders.SuspendLayout()
        Me.pnlOverview_all_running_orders1.SuspendLayout()
        Me.pnlOverview_allrunning_orders_head.SuspendLayout()
        Me.gpbOver_view_all_running_order.SuspendLayout()
        CType(Me.picOver_view_all_running_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpPlanned_order_text.SuspendLayout()
        Me.gbPlanned_order_header.SuspendLayout()
        CType(Me.pbPlanned_order_header, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msClient.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabClient
        '
        Me.tabClient.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabClient.Controls.Add(Me.tabpOverview_department)
        Me.tabClient.Controls.Add(Me.tabpOverview_parts)
        Me.tabClient.Controls.Add(Me.tabpParts)
        Me.tabClient.Controls.Add(Me.tabpParts_detail)
        Me.tabClient.Controls.Add(Me.tabpParts_average)
        Me.tabClient.Controls.Add(Me.tabpHistory_per_day)
        Me.tabClient.Controls.Add(Me.tabpHist_per_hour)
        Me.tabClient.Controls.Add(Me.tabpTransactions)
        Me.tabClient.Controls.Add(Me.tabpUpdate_transaction)
        Me.tabClient.Controls.Add(Me.tabpStatistics_stop_reason)
        Me.tabClient.Controls.Add(Me.tabpStatistics_machine_eff)
        Me.tabClient.Controls.Add(Me.tabpReports)
        Me.tabClient.Controls.Add(Me.tabpWork_order)
        Me.tabClient.Controls.Add(Me.tabpWorkorder_details)
        Me.tabClient.Controls.Add(Me.tabpWork_order_p_r_f)
        Me.tabClient.Controls.Add(Me.tabpMachine_settings)
        Me.tabClient.Controls.Add(Me.tabpDownload)
        Me.tabClient.Controls.Add(Me.tabpProxy_settings)
        Me.tabClient.Controls.Add(Me.tabpLogin)
        Me.tabClient.Controls.Add(Me.tabpCavity_reduction)
        Me.tabClient.Controls.Add(Me.tabpCavity_history)
        Me.tabClient.Controls.Add(Me.tabpActivities)
        Me.tabClient.Controls.Add(Me.tabpGPHOverview)
        Me.tabClient.Controls.Add(Me.tabpOverview_all_running_orders)
        Me.tabClient.Controls.Add(Me.tabpPlanned_order_text)
        Me.tabClient.Controls.Add(Me.tabpReport_settings)
        Me.tabClient.Location = New System.Drawing.Point(1, 27)
        Me.tabClient.Name = "tabClient"
        Me.tabClient.SelectedIndex = 0
        Me.tabClient.Size = New System.Drawing.Size(1008, 682)
        Me.tabClient.TabIndex = 9
        Me.tabClient.TabStop = False
        '
        'tabpOverview_department
        '
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine20)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine19)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine18)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine17)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine16)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine15)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine14)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine13)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine12)
        Me.tabpOverview_department.Controls.Add(Me.gpbOverview_variant1)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine11)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine10)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine9)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine8)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine7)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine1)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine6)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine5)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine4)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine3)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_dep_machine2)
        Me.tabpOverview_department.Controls.Add(Me.btnOverview_department_scroll_last)
        Me.tabpOverview_department.Controls.Add(Me.btnOverview_department_scroll_first)
        Me.tabpOverview_department.Controls.Add(Me.gpbOverview_dep)
        Me.tabpOverview_department.Controls.Add(Me.btnOverview_department_scroll_down)
        Me.tabpOverview_department.Controls.Add(Me.btnOverview_department_scroll_up)
        Me.tabpOverview_department.Controls.Add(Me.pnlOverview_head)
        Me.tabpOverview_department.Location = New System.Drawing.Point(4, 22)
        Me.tabpOverview_department.Name = "tabpOverview_department"
        Me.tabpOverview_department.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOverview_department.Size = New System.Drawing.Size(1000, 656)
        Me.tabpOverview_department.TabIndex = 0
        Me.tabpOverview_department.Text = "Overview"
        Me.tabpOverview_department.UseVisualStyleBackColor = True
        '
        'pnlOverview_dep_machine20
        '
        Me.pnlOverview_dep_machine20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine20.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine20.Controls.Add(Me.picOverview_dep_my_machines_delete20)
        Me.pnlOverview_dep_machine20.Controls.Add(Me.tlpOverview_dep_machine20)
        Me.pnlOverview_dep_machine20.Location = New System.Drawing.Point(165, 623)
        Me.pnlOverview_dep_machine20.Name = "pnlOverview_dep_machine20"
        Me.pnlOverview_dep_machine20.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine20.TabIndex = 168
        '
        'picOverview_dep_my_machines_delete20
        '
        Me.picOverview_dep_my_machines_delete20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete20.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete20.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete20.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete20.Name = "picOverview_dep_my_machines_delete20"
        Me.picOverview_dep_my_machines_delete20.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete20.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete20.TabIndex = 16
        Me.picOverview_dep_my_machines_delete20.TabStop = False
        '
        'tlpOverview_dep_machine20
        '
        Me.tlpOverview_dep_machine20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine20.ColumnCount = 21
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine20.Controls.Add(Me.picOverview_dep_log_book20, 20, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.picOverview_dep_machine_priority20, 19, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_ee20, 16, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason20, 13, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_cav_red20, 18, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.pnlOverview_dep_q20, 8, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_run_ord20, 17, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.picOverview_dep_warning20, 2, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_q20, 9, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.pnlOverview_dep_eff20, 4, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_c2_20, 15, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_machine20, 0, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.picOverview_dep_order_ready_warning20, 1, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_cycle20, 14, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.picOverview_dep_number_of_new_log_book20, 3, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_machine_percent20, 5, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.imgOverview_dep_c_time20, 6, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_stop_reason20, 12, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_stop_time20, 11, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.lblOverview_dep_c_time20, 7, 0)
        Me.tlpOverview_dep_machine20.Controls.Add(Me.imgOverview_dep_status20, 10, 0)
        Me.tlpOverview_dep_machine20.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine20.Name = "tlpOverview_dep_machine20"
        Me.tlpOverview_dep_machine20.RowCount = 1
        Me.tlpOverview_dep_machine20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine20.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine20.TabIndex = 125
        '
        'picOverview_dep_log_book20
        '
        Me.picOverview_dep_log_book20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book20.Image = CType(resources.GetObject("picOverview_dep_log_book20.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book20.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book20.Name = "picOverview_dep_log_book20"
        Me.picOverview_dep_log_book20.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book20.TabIndex = 20
        Me.picOverview_dep_log_book20.TabStop = False
        '
        'picOverview_dep_machine_priority20
        '
        Me.picOverview_dep_machine_priority20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority20.Image = CType(resources.GetObject("picOverview_dep_machine_priority20.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority20.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority20.Name = "picOverview_dep_machine_priority20"
        Me.picOverview_dep_machine_priority20.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority20.TabIndex = 21
        Me.picOverview_dep_machine_priority20.TabStop = False
        '
        'lblOverview_dep_ee20
        '
        Me.lblOverview_dep_ee20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee20.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee20.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee20.Name = "lblOverview_dep_ee20"
        Me.lblOverview_dep_ee20.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee20.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee20.TabIndex = 23
        Me.lblOverview_dep_ee20.Text = "12345"
        Me.lblOverview_dep_ee20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason20
        '
        Me.picOverview_dep_stop_withoout_stopreason20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason20.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason20.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason20.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason20.Name = "picOverview_dep_stop_withoout_stopreason20"
        Me.picOverview_dep_stop_withoout_stopreason20.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason20.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason20.TabStop = False
        '
        'lblOverview_dep_cav_red20
        '
        Me.lblOverview_dep_cav_red20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red20.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red20.Name = "lblOverview_dep_cav_red20"
        Me.lblOverview_dep_cav_red20.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red20.TabIndex = 19
        Me.lblOverview_dep_cav_red20.Text = "00"
        Me.lblOverview_dep_cav_red20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q20
        '
        Me.pnlOverview_dep_q20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q20.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q20.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q20.Name = "pnlOverview_dep_q20"
        Me.pnlOverview_dep_q20.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q20.TabIndex = 29
        '
        'lblOverview_dep_run_ord20
        '
        Me.lblOverview_dep_run_ord20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord20.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord20.Name = "lblOverview_dep_run_ord20"
        Me.lblOverview_dep_run_ord20.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord20.TabIndex = 18
        Me.lblOverview_dep_run_ord20.Text = "0"
        Me.lblOverview_dep_run_ord20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning20
        '
        Me.picOverview_dep_warning20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning20.Image = CType(resources.GetObject("picOverview_dep_warning20.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning20.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning20.Name = "picOverview_dep_warning20"
        Me.picOverview_dep_warning20.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_warning20.TabIndex = 32
        Me.picOverview_dep_warning20.TabStop = False
        '
        'lblOverview_dep_q20
        '
        Me.lblOverview_dep_q20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_q20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_q20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_q20.Location = New System.Drawing.Point(123, 0)
        Me.lblOverview_dep_q20.Name = "lblOverview_dep_q20"
        Me.lblOverview_dep_q20.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_q20.TabIndex = 22
        Me.lblOverview_dep_q20.Text = "27,9"
        Me.lblOverview_dep_q20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOverview_dep_eff20
        '
        Me.pnlOverview_dep_eff20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_eff20.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_eff20.Location = New System.Drawing.Point(63, 3)
        Me.pnlOverview_dep_eff20.Name = "pnlOverview_dep_eff20"
        Me.pnlOverview_dep_eff20.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_eff20.TabIndex = 28
        '
        'lblOverview_dep_c2_20
        '
        Me.lblOverview_dep_c2_20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c2_20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c2_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c2_20.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_c2_20.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_c2_20.Name = "lblOverview_dep_c2_20"
        Me.lblOverview_dep_c2_20.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_c2_20.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c2_20.TabIndex = 17
        Me.lblOverview_dep_c2_20.Text = "0"
        Me.lblOverview_dep_c2_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_machine20
        '
        Me.lblOverview_dep_machine20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine20.AutoSize = True
        Me.lblOverview_dep_machine20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine20.Location = New System.Drawing.Point(3, 0)
        Me.lblOverview_dep_machine20.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_machine20.Name = "lblOverview_dep_machine20"
        Me.lblOverview_dep_machine20.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_machine20.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_machine20.TabIndex = 30
        Me.lblOverview_dep_machine20.Text = "Maskin 507"
        Me.lblOverview_dep_machine20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picOverview_dep_order_ready_warning20
        '
        Me.picOverview_dep_order_ready_warning20.Image = CType(resources.GetObject("picOverview_dep_order_ready_warning20.Image"), System.Drawing.Image)
        Me.picOverview_dep_order_ready_warning20.Location = New System.Drawing.Point(3, 3)
        Me.picOverview_dep_order_ready_warning20.Name = "picOverview_dep_order_ready_warning20"
        Me.picOverview_dep_order_ready_warning20.Size = New System.Drawing.Size(13, 16)
        Me.picOverview_dep_order_ready_warning20.TabIndex = 31
        Me.picOverview_dep_order_ready_warning20.TabStop = False
        '
        'lblOverview_dep_cycle20
        '
        Me.lblOverview_dep_cycle20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cycle20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cycle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cycle20.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cycle20.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_cycle20.Name = "lblOverview_dep_cycle20"
        Me.lblOverview_dep_cycle20.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_cycle20.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_cycle20.TabIndex = 13
        Me.lblOverview_dep_cycle20.Text = "0"
        Me.lblOverview_dep_cycle20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_number_of_new_log_book20
        '
        Me.picOverview_dep_number_of_new_log_book20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_number_of_new_log_book20.Image = CType(resources.GetObject("picOverview_dep_number_of_new_log_book20.Image"), System.Drawing.Image)
        Me.picOverview_dep_number_of_new_log_book20.Location = New System.Drawing.Point(43, 3)
        Me.picOverview_dep_number_of_new_log_book20.Name = "picOverview_dep_number_of_new_log_book20"
        Me.picOverview_dep_number_of_new_log_book20.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_number_of_new_log_book20.TabIndex = 25
        Me.picOverview_dep_number_of_new_log_book20.TabStop = False
        '
        'lblOverview_dep_machine_percent20
        '
        Me.lblOverview_dep_machine_percent20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_machine_percent20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_machine_percent20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_machine_percent20.Location = New System.Drawing.Point(83, 0)
        Me.lblOverview_dep_machine_percent20.Name = "lblOverview_dep_machine_percent20"
        Me.lblOverview_dep_machine_percent20.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_machine_percent20.TabIndex = 5
        Me.lblOverview_dep_machine_percent20.Text = "27"
        Me.lblOverview_dep_machine_percent20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_c_time20
        '
        Me.imgOverview_dep_c_time20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_c_time20.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time20.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_c_time20.Location = New System.Drawing.Point(83, 3)
        Me.imgOverview_dep_c_time20.Name = "imgOverview_dep_c_time20"
        Me.imgOverview_dep_c_time20.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_c_time20.TabIndex = 9
        '
        'lblOverview_dep_stop_reason20
        '
        Me.lblOverview_dep_stop_reason20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_reason20.AutoSize = True
        Me.lblOverview_dep_stop_reason20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_reason20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_reason20.Location = New System.Drawing.Point(193, 0)
        Me.lblOverview_dep_stop_reason20.MaximumSize = New System.Drawing.Size(0, 16)
        Me.lblOverview_dep_stop_reason20.Name = "lblOverview_dep_stop_reason20"
        Me.lblOverview_dep_stop_reason20.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_stop_reason20.Size = New System.Drawing.Size(1, 16)
        Me.lblOverview_dep_stop_reason20.TabIndex = 8
        Me.lblOverview_dep_stop_reason20.Text = "- Kort stopp"
        Me.lblOverview_dep_stop_reason20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_dep_stop_time20
        '
        Me.lblOverview_dep_stop_time20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_stop_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_stop_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_stop_time20.Location = New System.Drawing.Point(140, 0)
        Me.lblOverview_dep_stop_time20.Margin = New System.Windows.Forms.Padding(0)
        Me.lblOverview_dep_stop_time20.MaximumSize = New System.Drawing.Size(0, 22)
        Me.lblOverview_dep_stop_time20.Name = "lblOverview_dep_stop_time20"
        Me.lblOverview_dep_stop_time20.Size = New System.Drawing.Size(50, 22)
        Me.lblOverview_dep_stop_time20.TabIndex = 12
        Me.lblOverview_dep_stop_time20.Text = "0"
        Me.lblOverview_dep_stop_time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_dep_c_time20
        '
        Me.lblOverview_dep_c_time20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_c_time20.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_c_time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_c_time20.Location = New System.Drawing.Point(103, 0)
        Me.lblOverview_dep_c_time20.Name = "lblOverview_dep_c_time20"
        Me.lblOverview_dep_c_time20.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_c_time20.TabIndex = 11
        Me.lblOverview_dep_c_time20.Text = "6,98"
        Me.lblOverview_dep_c_time20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgOverview_dep_status20
        '
        Me.imgOverview_dep_status20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status20.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status20.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status20.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status20.Name = "imgOverview_dep_status20"
        Me.imgOverview_dep_status20.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status20.TabIndex = 10
        '
        'pnlOverview_dep_machine19
        '
        Me.pnlOverview_dep_machine19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine19.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine19.Controls.Add(Me.picOverview_dep_my_machines_delete19)
        Me.pnlOverview_dep_machine19.Controls.Add(Me.tlpOverview_dep_machine19)
        Me.pnlOverview_dep_machine19.Location = New System.Drawing.Point(165, 594)
        Me.pnlOverview_dep_machine19.Name = "pnlOverview_dep_machine19"
        Me.pnlOverview_dep_machine19.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine19.TabIndex = 167
        '
        'picOverview_dep_my_machines_delete19
        '
        Me.picOverview_dep_my_machines_delete19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete19.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete19.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete19.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete19.Name = "picOverview_dep_my_machines_delete19"
        Me.picOverview_dep_my_machines_delete19.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete19.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete19.TabIndex = 16
        Me.picOverview_dep_my_machines_delete19.TabStop = False
        '
        'tlpOverview_dep_machine19
        '
        Me.tlpOverview_dep_machine19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine19.ColumnCount = 21
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine19.Controls.Add(Me.picOverview_dep_log_book19, 20, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.picOverview_dep_machine_priority19, 19, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_ee19, 16, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason19, 13, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_cav_red19, 18, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.pnlOverview_dep_q19, 8, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_run_ord19, 17, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.picOverview_dep_warning19, 2, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_q19, 9, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.pnlOverview_dep_eff19, 4, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_c2_19, 15, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_machine19, 0, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.picOverview_dep_order_ready_warning19, 1, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_cycle19, 14, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.picOverview_dep_number_of_new_log_book19, 3, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_machine_percent19, 5, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.imgOverview_dep_c_time19, 6, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_stop_reason19, 12, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_stop_time19, 11, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.lblOverview_dep_c_time19, 7, 0)
        Me.tlpOverview_dep_machine19.Controls.Add(Me.imgOverview_dep_status19, 10, 0)
        Me.tlpOverview_dep_machine19.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine19.Name = "tlpOverview_dep_machine19"
        Me.tlpOverview_dep_machine19.RowCount = 1
        Me.tlpOverview_dep_machine19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine19.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine19.TabIndex = 125
        '
        'picOverview_dep_log_book19
        '
        Me.picOverview_dep_log_book19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book19.Image = CType(resources.GetObject("picOverview_dep_log_book19.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book19.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book19.Name = "picOverview_dep_log_book19"
        Me.picOverview_dep_log_book19.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_dep_log_book19.TabIndex = 20
        Me.picOverview_dep_log_book19.TabStop = False
        '
        'picOverview_dep_machine_priority19
        '
        Me.picOverview_dep_machine_priority19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_machine_priority19.Image = CType(resources.GetObject("picOverview_dep_machine_priority19.Image"), System.Drawing.Image)
        Me.picOverview_dep_machine_priority19.Location = New System.Drawing.Point(213, 3)
        Me.picOverview_dep_machine_priority19.Name = "picOverview_dep_machine_priority19"
        Me.picOverview_dep_machine_priority19.Size = New System.Drawing.Size(19, 16)
        Me.picOverview_dep_machine_priority19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOverview_dep_machine_priority19.TabIndex = 21
        Me.picOverview_dep_machine_priority19.TabStop = False
        '
        'lblOverview_dep_ee19
        '
        Me.lblOverview_dep_ee19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_ee19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_ee19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_ee19.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_ee19.MaximumSize = New System.Drawing.Size(0, 18)
        Me.lblOverview_dep_ee19.Name = "lblOverview_dep_ee19"
        Me.lblOverview_dep_ee19.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.lblOverview_dep_ee19.Size = New System.Drawing.Size(1, 18)
        Me.lblOverview_dep_ee19.TabIndex = 23
        Me.lblOverview_dep_ee19.Text = "12345"
        Me.lblOverview_dep_ee19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_stop_withoout_stopreason19
        '
        Me.picOverview_dep_stop_withoout_stopreason19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_stop_withoout_stopreason19.Image = CType(resources.GetObject("picOverview_dep_stop_withoout_stopreason19.Image"), System.Drawing.Image)
        Me.picOverview_dep_stop_withoout_stopreason19.Location = New System.Drawing.Point(193, 3)
        Me.picOverview_dep_stop_withoout_stopreason19.Name = "picOverview_dep_stop_withoout_stopreason19"
        Me.picOverview_dep_stop_withoout_stopreason19.Size = New System.Drawing.Size(14, 16)
        Me.picOverview_dep_stop_withoout_stopreason19.TabIndex = 27
        Me.picOverview_dep_stop_withoout_stopreason19.TabStop = False
        '
        'lblOverview_dep_cav_red19
        '
        Me.lblOverview_dep_cav_red19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_cav_red19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_cav_red19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_cav_red19.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_cav_red19.Name = "lblOverview_dep_cav_red19"
        Me.lblOverview_dep_cav_red19.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_cav_red19.TabIndex = 19
        Me.lblOverview_dep_cav_red19.Text = "00"
        Me.lblOverview_dep_cav_red19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlOverview_dep_q19
        '
        Me.pnlOverview_dep_q19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_q19.BackColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q19.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlOverview_dep_q19.Location = New System.Drawing.Point(103, 3)
        Me.pnlOverview_dep_q19.Name = "pnlOverview_dep_q19"
        Me.pnlOverview_dep_q19.Size = New System.Drawing.Size(14, 15)
        Me.pnlOverview_dep_q19.TabIndex = 29
        '
        'lblOverview_dep_run_ord19
        '
        Me.lblOverview_dep_run_ord19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblOverview_dep_run_ord19.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_dep_run_ord19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_dep_run_ord19.Location = New System.Drawing.Point(213, 0)
        Me.lblOverview_dep_run_ord19.Name = "lblOverview_dep_run_ord19"
        Me.lblOverview_dep_run_ord19.Size = New System.Drawing.Size(1, 22)
        Me.lblOverview_dep_run_ord19.TabIndex = 18
        Me.lblOverview_dep_run_ord19.Text = "0"
        Me.lblOverview_dep_run_ord19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picOverview_dep_warning19
        '
        Me.picOverview_dep_warning19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_warning19.Image = CType(resources.GetObject("picOverview_dep_warning19.Image"), System.Drawing.Image)
        Me.picOverview_dep_warning19.Location = New System.Drawing.Point(23, 3)
        Me.picOverview_dep_warning19.Name = "picOverview_dep_warning19"
    End Sub

End Class
