Partial Class frmMy_day
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMy_day))
        Me.tabMy_day = New System.Windows.Forms.TabControl()
        Me.tabpMy_day = New System.Windows.Forms.TabPage()
        Me.gpbMy_day = New System.Windows.Forms.GroupBox()
        Me.btnChange_day = New System.Windows.Forms.Button()
        Me.btnDelete_overtime = New System.Windows.Forms.Button()
        Me.btnChange_to_stop_time = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCreate_overtime = New System.Windows.Forms.Button()
        Me.btnMy_day_scroll_last = New System.Windows.Forms.Button()
        Me.btnMy_day_scroll_first = New System.Windows.Forms.Button()
        Me.btnMy_day_scroll_down = New System.Windows.Forms.Button()
        Me.btnMy_day_scroll_up = New System.Windows.Forms.Button()
        Me.pnlMy_day9 = New System.Windows.Forms.Panel()
        Me.chxMy_day9_50_54 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day9_40_53 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day9_30_52 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day9_20_51 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day9_10_50 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day9_00_49 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time9 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status9_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day9_10_50 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status9_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day9_50_54 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status9_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day9_40_53 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status9_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day9_30_52 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status9_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day9_20_51 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status9_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day9_00_49 = New System.Windows.Forms.Label()
        Me.pnlMy_day8 = New System.Windows.Forms.Panel()
        Me.chxMy_day8_50_48 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day8_40_47 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day8_30_46 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day8_20_45 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day8_10_44 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day8_00_43 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time8 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status8_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day8_10_44 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status8_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day8_50_48 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status8_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day8_40_47 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status8_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day8_30_46 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status8_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day8_20_45 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status8_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day8_00_43 = New System.Windows.Forms.Label()
        Me.pnlMy_day7 = New System.Windows.Forms.Panel()
        Me.chxMy_day7_50_42 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day7_40_41 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day7_30_40 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day7_20_39 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day7_10_38 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day7_00_37 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time7 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status7_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day7_10_38 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status7_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day7_50_42 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status7_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day7_40_41 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status7_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day7_30_40 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status7_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day7_20_39 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status7_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day7_00_37 = New System.Windows.Forms.Label()
        Me.pnlMy_day6 = New System.Windows.Forms.Panel()
        Me.chxMy_day6_50_36 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day6_40_35 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day6_30_34 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day6_20_33 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day6_10_32 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day6_00_31 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time6 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status6_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day6_10_32 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status6_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day6_50_36 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status6_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day6_40_35 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status6_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day6_30_34 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status6_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day6_20_33 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status6_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day6_00_31 = New System.Windows.Forms.Label()
        Me.pnlMy_day5 = New System.Windows.Forms.Panel()
        Me.chxMy_day5_50_30 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day5_40_29 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day5_30_28 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day5_20_27 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day5_10_26 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day5_00_25 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time5 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status5_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day5_10_26 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status5_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day5_30 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status5_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day5_40_29 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status5_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day5_30_28 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status5_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day5_20_27 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status5_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day5_00_25 = New System.Windows.Forms.Label()
        Me.pnlMy_day4 = New System.Windows.Forms.Panel()
        Me.chxMy_day4_50_24 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day4_40_23 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day4_30_22 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day4_20_21 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day4_10_20 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day4_00_19 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time4 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status4_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day4_10_20 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status4_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day4_50_24 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status4_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day4_40_23 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status4_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day4_30_22 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status4_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day4_20_21 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status4_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day4_00_19 = New System.Windows.Forms.Label()
        Me.pnlMy_day3 = New System.Windows.Forms.Panel()
        Me.chxMy_day3_50_18 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day3_40_17 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day3_30_16 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day3_20_15 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day3_10_14 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day3_00_13 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time3 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status3_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day3_10_14 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status3_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day3_50_18 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status3_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day3_40_17 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status3_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day3_30_16 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status3_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day3_20_15 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status3_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day3_00_13 = New System.Windows.Forms.Label()
        Me.pnlMy_day2 = New System.Windows.Forms.Panel()
        Me.chxMy_day2_50_12 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day2_40_11 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day2_30_10 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day2_20_9 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day2_10_8 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day2_00_7 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time2 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status2_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day2_10_8 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status2_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day2_50_12 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status2_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day2_40_11 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status2_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day2_30_10 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status2_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day2_20_9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status2_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day2_00_7 = New System.Windows.Forms.Label()
        Me.btnChange_to_run_time = New System.Windows.Forms.Button()
        Me.gpbMy_day_heads = New System.Windows.Forms.Panel()
        Me.lblMy_day_head6 = New System.Windows.Forms.Label()
        Me.lblMy_day_head5 = New System.Windows.Forms.Label()
        Me.lblMy_day_head4 = New System.Windows.Forms.Label()
        Me.lblMy_day_head3 = New System.Windows.Forms.Label()
        Me.lblMy_day_head2 = New System.Windows.Forms.Label()
        Me.lblMy_day_head1 = New System.Windows.Forms.Label()
        Me.pnlMy_day1 = New System.Windows.Forms.Panel()
        Me.chxMy_day1_50_6 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day1_40_5 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day1_30_4 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day1_20_3 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day1_10_2 = New System.Windows.Forms.CheckBox()
        Me.chxMy_day1_00_1 = New System.Windows.Forms.CheckBox()
        Me.lblMy_day_time1 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status1_10 = New System.Windows.Forms.Panel()
        Me.lblMy_day1_10_2 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status1_50 = New System.Windows.Forms.Panel()
        Me.lblMy_day1_50_6 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status1_40 = New System.Windows.Forms.Panel()
        Me.lblMy_day1_40_5 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status1_30 = New System.Windows.Forms.Panel()
        Me.lblMy_day1_30_4 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status1_20 = New System.Windows.Forms.Panel()
        Me.lblMy_day1_20_3 = New System.Windows.Forms.Label()
        Me.cycles1 = New System.Windows.Forms.Label()
        Me.pnlMy_day_status1_00 = New System.Windows.Forms.Panel()
        Me.lblMy_day1_00_1 = New System.Windows.Forms.Label()
        Me.gpbMy_day_head = New System.Windows.Forms.GroupBox()
        Me.picMy_day = New System.Windows.Forms.PictureBox()
        Me.lblMy_day_head = New System.Windows.Forms.Label()
        Me.tabpStopreason = New System.Windows.Forms.TabPage()
        Me.lblStop_reason_lst_head = New System.Windows.Forms.Label()
        Me.btnStop_reasonsave = New System.Windows.Forms.Button()
        Me.btnStop_reason_cancel = New System.Windows.Forms.Button()
        Me.btnStop_reason_down = New System.Windows.Forms.Button()
        Me.btnStop_reason_up = New System.Windows.Forms.Button()
        Me.lstStop_reason = New System.Windows.Forms.ListBox()
        Me.gpbStop_reason_head = New System.Windows.Forms.GroupBox()
        Me.picStop_reason = New System.Windows.Forms.PictureBox()
        Me.lblStop_reason_head = New System.Windows.Forms.Label()
        Me.tabpStop_reason_group = New System.Windows.Forms.TabPage()
        Me.btnStop_reason_group_cancel = New System.Windows.Forms.Button()
        Me.btnStop_reason_group_choose = New System.Windows.Forms.Button()
        Me.btnStop_reason_group_down = New System.Windows.Forms.Button()
        Me.btnStop_reason_group_up = New System.Windows.Forms.Button()
        Me.lstStop_reason_group = New System.Windows.Forms.ListBox()
        Me.lblStopreason_group_lst_head = New System.Windows.Forms.Label()
        Me.gpbStop_reason_group_head = New System.Windows.Forms.GroupBox()
        Me.picStop_reason_group = New System.Windows.Forms.PictureBox()
        Me.lblStop_reason_group_head = New System.Windows.Forms.Label()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.tabMy_day.SuspendLayout()
        Me.tabpMy_day.SuspendLayout()
        Me.gpbMy_day.SuspendLayout()
        Me.pnlMy_day9.SuspendLayout()
        Me.pnlMy_day_status9_10.SuspendLayout()
        Me.pnlMy_day_status9_50.SuspendLayout()
        Me.pnlMy_day_status9_40.SuspendLayout()
        Me.pnlMy_day_status9_30.SuspendLayout()
        Me.pnlMy_day_status9_20.SuspendLayout()
        Me.pnlMy_day_status9_00.SuspendLayout()
        Me.pnlMy_day8.SuspendLayout()
        Me.pnlMy_day_status8_10.SuspendLayout()
        Me.pnlMy_day_status8_50.SuspendLayout()
        Me.pnlMy_day_status8_40.SuspendLayout()
        Me.pnlMy_day_status8_30.SuspendLayout()
        Me.pnlMy_day_status8_20.SuspendLayout()
        Me.pnlMy_day_status8_00.SuspendLayout()
        Me.pnlMy_day7.SuspendLayout()
        Me.pnlMy_day_status7_10.SuspendLayout()
        Me.pnlMy_day_status7_50.SuspendLayout()
        Me.pnlMy_day_status7_40.SuspendLayout()
        Me.pnlMy_day_status7_30.SuspendLayout()
        Me.pnlMy_day_status7_20.SuspendLayout()
        Me.pnlMy_day_status7_00.SuspendLayout()
        Me.pnlMy_day6.SuspendLayout()
        Me.pnlMy_day_status6_10.SuspendLayout()
        Me.pnlMy_day_status6_50.SuspendLayout()
        Me.pnlMy_day_status6_40.SuspendLayout()
        Me.pnlMy_day_status6_30.SuspendLayout()
        Me.pnlMy_day_status6_20.SuspendLayout()
        Me.pnlMy_day_status6_00.SuspendLayout()
        Me.pnlMy_day5.SuspendLayout()
        Me.pnlMy_day_status5_10.SuspendLayout()
        Me.pnlMy_day_status5_50.SuspendLayout()
        Me.pnlMy_day_status5_40.SuspendLayout()
        Me.pnlMy_day_status5_30.SuspendLayout()
        Me.pnlMy_day_status5_20.SuspendLayout()
        Me.pnlMy_day_status5_00.SuspendLayout()
        Me.pnlMy_day4.SuspendLayout()
        Me.pnlMy_day_status4_10.SuspendLayout()
        Me.pnlMy_day_status4_50.SuspendLayout()
        Me.pnlMy_day_status4_40.SuspendLayout()
        Me.pnlMy_day_status4_30.SuspendLayout()
        Me.pnlMy_day_status4_20.SuspendLayout()
        Me.pnlMy_day_status4_00.SuspendLayout()
        Me.pnlMy_day3.SuspendLayout()
        Me.pnlMy_day_status3_10.SuspendLayout()
        Me.pnlMy_day_status3_50.SuspendLayout()
        Me.pnlMy_day_status3_40.SuspendLayout()
        Me.pnlMy_day_status3_30.SuspendLayout()
        Me.pnlMy_day_status3_20.SuspendLayout()
        Me.pnlMy_day_status3_00.SuspendLayout()
        Me.pnlMy_day2.SuspendLayout()
        Me.pnlMy_day_status2_10.SuspendLayout()
        Me.pnlMy_day_status2_50.SuspendLayout()
        Me.pnlMy_day_status2_40.SuspendLayout()
        Me.pnlMy_day_status2_30.SuspendLayout()
        Me.pnlMy_day_status2_20.SuspendLayout()
        Me.pnlMy_day_status2_00.SuspendLayout()
        Me.gpbMy_day_heads.SuspendLayout()
        Me.pnlMy_day1.SuspendLayout()
        Me.pnlMy_day_status1_10.SuspendLayout()
        Me.pnlMy_day_status1_50.SuspendLayout()
        Me.pnlMy_day_status1_40.SuspendLayout()
        Me.pnlMy_day_status1_30.SuspendLayout()
        Me.pnlMy_day_status1_20.SuspendLayout()
        Me.pnlMy_day_status1_00.SuspendLayout()
        Me.gpbMy_day_head.SuspendLayout()
        CType(Me.picMy_day, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStopreason.SuspendLayout()
        Me.gpbStop_reason_head.SuspendLayout()
        CType(Me.picStop_reason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStop_reason_group.SuspendLayout()
        Me.gpbStop_reason_group_head.SuspendLayout()
        CType(Me.picStop_reason_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMy_day
        '
        Me.tabMy_day.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tabMy_day.Controls.Add(Me.tabpMy_day)
        Me.tabMy_day.Controls.Add(Me.tabpStopreason)
        Me.tabMy_day.Controls.Add(Me.tabpStop_reason_group)
        Me.tabMy_day.Location = New System.Drawing.Point(2, 13)
        Me.tabMy_day.Multiline = True
        Me.tabMy_day.Name = "tabMy_day"
        Me.tabMy_day.SelectedIndex = 0
        Me.tabMy_day.Size = New System.Drawing.Size(1011, 687)
        Me.tabMy_day.TabIndex = 12
        Me.tabMy_day.TabStop = False
        '
        'tabpMy_day
        '
        Me.tabpMy_day.Controls.Add(Me.gpbMy_day)
        Me.tabpMy_day.Controls.Add(Me.gpbMy_day_head)
        Me.tabpMy_day.Location = New System.Drawing.Point(4, 22)
        Me.tabpMy_day.Name = "tabpMy_day"
        Me.tabpMy_day.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMy_day.Size = New System.Drawing.Size(1003, 661)
        Me.tabpMy_day.TabIndex = 0
        Me.tabpMy_day.Text = "My day"
        Me.tabpMy_day.UseVisualStyleBackColor = True
        '
        'gpbMy_day
        '
        Me.gpbMy_day.BackColor = System.Drawing.Color.Transparent
        Me.gpbMy_day.Controls.Add(Me.btnChange_day)
        Me.gpbMy_day.Controls.Add(Me.btnDelete_overtime)
        Me.gpbMy_day.Controls.Add(Me.btnChange_to_stop_time)
        Me.gpbMy_day.Controls.Add(Me.btnCancel)
        Me.gpbMy_day.Controls.Add(Me.btnCreate_overtime)
        Me.gpbMy_day.Controls.Add(Me.btnMy_day_scroll_last)
        Me.gpbMy_day.Controls.Add(Me.btnMy_day_scroll_first)
        Me.gpbMy_day.Controls.Add(Me.btnMy_day_scroll_down)
        Me.gpbMy_day.Controls.Add(Me.btnMy_day_scroll_up)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day9)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day8)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day7)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day6)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day5)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day4)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day3)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day2)
        Me.gpbMy_day.Controls.Add(Me.btnChange_to_run_time)
        Me.gpbMy_day.Controls.Add(Me.gpbMy_day_heads)
        Me.gpbMy_day.Controls.Add(Me.pnlMy_day1)
        Me.gpbMy_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMy_day.Location = New System.Drawing.Point(3, 39)
        Me.gpbMy_day.Name = "gpbMy_day"
        Me.gpbMy_day.Size = New System.Drawing.Size(991, 619)
        Me.gpbMy_day.TabIndex = 70
        Me.gpbMy_day.TabStop = False
        '
        'btnChange_day
        '
        Me.btnChange_day.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChange_day.Location = New System.Drawing.Point(855, 429)
        Me.btnChange_day.Name = "btnChange_day"
        Me.btnChange_day.Size = New System.Drawing.Size(130, 68)
        Me.btnChange_day.TabIndex = 136
        Me.btnChange_day.Text = "Byt till igår"
        '
        'btnDelete_overtime
        '
        Me.btnDelete_overtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete_overtime.Location = New System.Drawing.Point(855, 314)
        Me.btnDelete_overtime.Name = "btnDelete_overtime"
        Me.btnDelete_overtime.Size = New System.Drawing.Size(130, 68)
        Me.btnDelete_overtime.TabIndex = 135
        Me.btnDelete_overtime.Text = "Ta bort övertid"
        '
        'btnChange_to_stop_time
        '
        Me.btnChange_to_stop_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChange_to_stop_time.Location = New System.Drawing.Point(855, 102)
        Me.btnChange_to_stop_time.Name = "btnChange_to_stop_time"
        Me.btnChange_to_stop_time.Size = New System.Drawing.Size(130, 68)
        Me.btnChange_to_stop_time.TabIndex = 134
        Me.btnChange_to_stop_time.Text = "Byt till stopptid"
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(855, 545)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(130, 68)
        Me.btnCancel.TabIndex = 133
        Me.btnCancel.Text = "Avbryt"
        '
        'btnCreate_overtime
        '
        Me.btnCreate_overtime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate_overtime.Location = New System.Drawing.Point(855, 221)
        Me.btnCreate_overtime.Name = "btnCreate_overtime"
        Me.btnCreate_overtime.Size = New System.Drawing.Size(130, 68)
        Me.btnCreate_overtime.TabIndex = 132
        Me.btnCreate_overtime.Text = "Skapa övertid"
        '
        'btnMy_day_scroll_last
        '
        Me.btnMy_day_scroll_last.Image = CType(resources.GetObject("btnMy_day_scroll_last.Image"), System.Drawing.Image)
        Me.btnMy_day_scroll_last.Location = New System.Drawing.Point(780, 565)
        Me.btnMy_day_scroll_last.Name = "btnMy_day_scroll_last"
        Me.btnMy_day_scroll_last.Size = New System.Drawing.Size(69, 48)
        Me.btnMy_day_scroll_last.TabIndex = 130
        Me.btnMy_day_scroll_last.UseVisualStyleBackColor = True
        '
        'btnMy_day_scroll_first
        '
        Me.btnMy_day_scroll_first.Image = CType(resources.GetObject("btnMy_day_scroll_first.Image"), System.Drawing.Image)
        Me.btnMy_day_scroll_first.Location = New System.Drawing.Point(780, 38)
        Me.btnMy_day_scroll_first.Name = "btnMy_day_scroll_first"
        Me.btnMy_day_scroll_first.Size = New System.Drawing.Size(69, 48)
        Me.btnMy_day_scroll_first.TabIndex = 129
        Me.btnMy_day_scroll_first.UseVisualStyleBackColor = True
        '
        'btnMy_day_scroll_down
        '
        Me.btnMy_day_scroll_down.Image = CType(resources.GetObject("btnMy_day_scroll_down.Image"), System.Drawing.Image)
        Me.btnMy_day_scroll_down.Location = New System.Drawing.Point(780, 497)
        Me.btnMy_day_scroll_down.Name = "btnMy_day_scroll_down"
        Me.btnMy_day_scroll_down.Size = New System.Drawing.Size(69, 48)
        Me.btnMy_day_scroll_down.TabIndex = 128
        Me.btnMy_day_scroll_down.UseVisualStyleBackColor = True
        '
        'btnMy_day_scroll_up
        '
        Me.btnMy_day_scroll_up.Image = CType(resources.GetObject("btnMy_day_scroll_up.Image"), System.Drawing.Image)
        Me.btnMy_day_scroll_up.Location = New System.Drawing.Point(780, 102)
        Me.btnMy_day_scroll_up.Name = "btnMy_day_scroll_up"
        Me.btnMy_day_scroll_up.Size = New System.Drawing.Size(69, 48)
        Me.btnMy_day_scroll_up.TabIndex = 127
        Me.btnMy_day_scroll_up.UseVisualStyleBackColor = True
        '
        'pnlMy_day9
        '
        Me.pnlMy_day9.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day9.Controls.Add(Me.chxMy_day9_50_54)
        Me.pnlMy_day9.Controls.Add(Me.chxMy_day9_40_53)
        Me.pnlMy_day9.Controls.Add(Me.chxMy_day9_30_52)
        Me.pnlMy_day9.Controls.Add(Me.chxMy_day9_20_51)
        Me.pnlMy_day9.Controls.Add(Me.chxMy_day9_10_50)
        Me.pnlMy_day9.Controls.Add(Me.chxMy_day9_00_49)
        Me.pnlMy_day9.Controls.Add(Me.lblMy_day_time9)
        Me.pnlMy_day9.Controls.Add(Me.pnlMy_day_status9_10)
        Me.pnlMy_day9.Controls.Add(Me.pnlMy_day_status9_50)
        Me.pnlMy_day9.Controls.Add(Me.pnlMy_day_status9_40)
        Me.pnlMy_day9.Controls.Add(Me.pnlMy_day_status9_30)
        Me.pnlMy_day9.Controls.Add(Me.pnlMy_day_status9_20)
        Me.pnlMy_day9.Controls.Add(Me.Label16)
        Me.pnlMy_day9.Controls.Add(Me.pnlMy_day_status9_00)
        Me.pnlMy_day9.Location = New System.Drawing.Point(6, 558)
        Me.pnlMy_day9.Name = "pnlMy_day9"
        Me.pnlMy_day9.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day9.TabIndex = 100
        '
        'chxMy_day9_50_54
        '
        Me.chxMy_day9_50_54.AutoSize = True
        Me.chxMy_day9_50_54.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day9_50_54.Name = "chxMy_day9_50_54"
        Me.chxMy_day9_50_54.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day9_50_54.TabIndex = 98
        Me.chxMy_day9_50_54.UseVisualStyleBackColor = True
        '
        'chxMy_day9_40_53
        '
        Me.chxMy_day9_40_53.AutoSize = True
        Me.chxMy_day9_40_53.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day9_40_53.Name = "chxMy_day9_40_53"
        Me.chxMy_day9_40_53.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day9_40_53.TabIndex = 97
        Me.chxMy_day9_40_53.UseVisualStyleBackColor = True
        '
        'chxMy_day9_30_52
        '
        Me.chxMy_day9_30_52.AutoSize = True
        Me.chxMy_day9_30_52.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day9_30_52.Name = "chxMy_day9_30_52"
        Me.chxMy_day9_30_52.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day9_30_52.TabIndex = 96
        Me.chxMy_day9_30_52.UseVisualStyleBackColor = True
        '
        'chxMy_day9_20_51
        '
        Me.chxMy_day9_20_51.AutoSize = True
        Me.chxMy_day9_20_51.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day9_20_51.Name = "chxMy_day9_20_51"
        Me.chxMy_day9_20_51.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day9_20_51.TabIndex = 95
        Me.chxMy_day9_20_51.UseVisualStyleBackColor = True
        '
        'chxMy_day9_10_50
        '
        Me.chxMy_day9_10_50.AutoSize = True
        Me.chxMy_day9_10_50.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day9_10_50.Name = "chxMy_day9_10_50"
        Me.chxMy_day9_10_50.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day9_10_50.TabIndex = 94
        Me.chxMy_day9_10_50.UseVisualStyleBackColor = True
        '
        'chxMy_day9_00_49
        '
        Me.chxMy_day9_00_49.AutoSize = True
        Me.chxMy_day9_00_49.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day9_00_49.Name = "chxMy_day9_00_49"
        Me.chxMy_day9_00_49.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day9_00_49.TabIndex = 93
        Me.chxMy_day9_00_49.UseVisualStyleBackColor = True
        '
        'lblMy_day_time9
        '
        Me.lblMy_day_time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time9.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time9.Name = "lblMy_day_time9"
        Me.lblMy_day_time9.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time9.TabIndex = 93
        Me.lblMy_day_time9.Text = "15"
        Me.lblMy_day_time9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status9_10
        '
        Me.pnlMy_day_status9_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status9_10.Controls.Add(Me.lblMy_day9_10_50)
        Me.pnlMy_day_status9_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status9_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status9_10.Name = "pnlMy_day_status9_10"
        Me.pnlMy_day_status9_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status9_10.TabIndex = 10
        '
        'lblMy_day9_10_50
        '
        Me.lblMy_day9_10_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day9_10_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day9_10_50.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day9_10_50.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day9_10_50.Name = "lblMy_day9_10_50"
        Me.lblMy_day9_10_50.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day9_10_50.TabIndex = 104
        Me.lblMy_day9_10_50.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status9_50
        '
        Me.pnlMy_day_status9_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status9_50.Controls.Add(Me.lblMy_day9_50_54)
        Me.pnlMy_day_status9_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status9_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status9_50.Name = "pnlMy_day_status9_50"
        Me.pnlMy_day_status9_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status9_50.TabIndex = 14
        '
        'lblMy_day9_50_54
        '
        Me.lblMy_day9_50_54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day9_50_54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day9_50_54.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day9_50_54.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day9_50_54.Name = "lblMy_day9_50_54"
        Me.lblMy_day9_50_54.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day9_50_54.TabIndex = 104
        Me.lblMy_day9_50_54.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status9_40
        '
        Me.pnlMy_day_status9_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status9_40.Controls.Add(Me.lblMy_day9_40_53)
        Me.pnlMy_day_status9_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status9_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status9_40.Name = "pnlMy_day_status9_40"
        Me.pnlMy_day_status9_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status9_40.TabIndex = 13
        '
        'lblMy_day9_40_53
        '
        Me.lblMy_day9_40_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day9_40_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day9_40_53.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day9_40_53.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day9_40_53.Name = "lblMy_day9_40_53"
        Me.lblMy_day9_40_53.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day9_40_53.TabIndex = 104
        Me.lblMy_day9_40_53.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status9_30
        '
        Me.pnlMy_day_status9_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status9_30.Controls.Add(Me.lblMy_day9_30_52)
        Me.pnlMy_day_status9_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status9_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status9_30.Name = "pnlMy_day_status9_30"
        Me.pnlMy_day_status9_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status9_30.TabIndex = 12
        '
        'lblMy_day9_30_52
        '
        Me.lblMy_day9_30_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day9_30_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day9_30_52.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day9_30_52.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day9_30_52.Name = "lblMy_day9_30_52"
        Me.lblMy_day9_30_52.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day9_30_52.TabIndex = 104
        Me.lblMy_day9_30_52.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status9_20
        '
        Me.pnlMy_day_status9_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status9_20.Controls.Add(Me.lblMy_day9_20_51)
        Me.pnlMy_day_status9_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status9_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status9_20.Name = "pnlMy_day_status9_20"
        Me.pnlMy_day_status9_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status9_20.TabIndex = 11
        '
        'lblMy_day9_20_51
        '
        Me.lblMy_day9_20_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day9_20_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day9_20_51.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day9_20_51.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day9_20_51.Name = "lblMy_day9_20_51"
        Me.lblMy_day9_20_51.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day9_20_51.TabIndex = 104
        Me.lblMy_day9_20_51.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1205, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 35)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "7823"
        '
        'pnlMy_day_status9_00
        '
        Me.pnlMy_day_status9_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status9_00.Controls.Add(Me.lblMy_day9_00_49)
        Me.pnlMy_day_status9_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status9_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status9_00.Name = "pnlMy_day_status9_00"
        Me.pnlMy_day_status9_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status9_00.TabIndex = 9
        '
        'lblMy_day9_00_49
        '
        Me.lblMy_day9_00_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day9_00_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day9_00_49.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day9_00_49.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day9_00_49.Name = "lblMy_day9_00_49"
        Me.lblMy_day9_00_49.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day9_00_49.TabIndex = 104
        Me.lblMy_day9_00_49.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day8
        '
        Me.pnlMy_day8.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day8.Controls.Add(Me.chxMy_day8_50_48)
        Me.pnlMy_day8.Controls.Add(Me.chxMy_day8_40_47)
        Me.pnlMy_day8.Controls.Add(Me.chxMy_day8_30_46)
        Me.pnlMy_day8.Controls.Add(Me.chxMy_day8_20_45)
        Me.pnlMy_day8.Controls.Add(Me.chxMy_day8_10_44)
        Me.pnlMy_day8.Controls.Add(Me.chxMy_day8_00_43)
        Me.pnlMy_day8.Controls.Add(Me.lblMy_day_time8)
        Me.pnlMy_day8.Controls.Add(Me.pnlMy_day_status8_10)
        Me.pnlMy_day8.Controls.Add(Me.pnlMy_day_status8_50)
        Me.pnlMy_day8.Controls.Add(Me.pnlMy_day_status8_40)
        Me.pnlMy_day8.Controls.Add(Me.pnlMy_day_status8_30)
        Me.pnlMy_day8.Controls.Add(Me.pnlMy_day_status8_20)
        Me.pnlMy_day8.Controls.Add(Me.Label14)
        Me.pnlMy_day8.Controls.Add(Me.pnlMy_day_status8_00)
        Me.pnlMy_day8.Location = New System.Drawing.Point(6, 492)
        Me.pnlMy_day8.Name = "pnlMy_day8"
        Me.pnlMy_day8.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day8.TabIndex = 99
        '
        'chxMy_day8_50_48
        '
        Me.chxMy_day8_50_48.AutoSize = True
        Me.chxMy_day8_50_48.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day8_50_48.Name = "chxMy_day8_50_48"
        Me.chxMy_day8_50_48.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day8_50_48.TabIndex = 98
        Me.chxMy_day8_50_48.UseVisualStyleBackColor = True
        '
        'chxMy_day8_40_47
        '
        Me.chxMy_day8_40_47.AutoSize = True
        Me.chxMy_day8_40_47.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day8_40_47.Name = "chxMy_day8_40_47"
        Me.chxMy_day8_40_47.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day8_40_47.TabIndex = 97
        Me.chxMy_day8_40_47.UseVisualStyleBackColor = True
        '
        'chxMy_day8_30_46
        '
        Me.chxMy_day8_30_46.AutoSize = True
        Me.chxMy_day8_30_46.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day8_30_46.Name = "chxMy_day8_30_46"
        Me.chxMy_day8_30_46.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day8_30_46.TabIndex = 96
        Me.chxMy_day8_30_46.UseVisualStyleBackColor = True
        '
        'chxMy_day8_20_45
        '
        Me.chxMy_day8_20_45.AutoSize = True
        Me.chxMy_day8_20_45.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day8_20_45.Name = "chxMy_day8_20_45"
        Me.chxMy_day8_20_45.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day8_20_45.TabIndex = 95
        Me.chxMy_day8_20_45.UseVisualStyleBackColor = True
        '
        'chxMy_day8_10_44
        '
        Me.chxMy_day8_10_44.AutoSize = True
        Me.chxMy_day8_10_44.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day8_10_44.Name = "chxMy_day8_10_44"
        Me.chxMy_day8_10_44.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day8_10_44.TabIndex = 94
        Me.chxMy_day8_10_44.UseVisualStyleBackColor = True
        '
        'chxMy_day8_00_43
        '
        Me.chxMy_day8_00_43.AccessibleDescription = "_43"
        Me.chxMy_day8_00_43.AutoSize = True
        Me.chxMy_day8_00_43.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day8_00_43.Name = "chxMy_day8_00_43"
        Me.chxMy_day8_00_43.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day8_00_43.TabIndex = 93
        Me.chxMy_day8_00_43.UseVisualStyleBackColor = True
        '
        'lblMy_day_time8
        '
        Me.lblMy_day_time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time8.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time8.Name = "lblMy_day_time8"
        Me.lblMy_day_time8.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time8.TabIndex = 93
        Me.lblMy_day_time8.Text = "14"
        Me.lblMy_day_time8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status8_10
        '
        Me.pnlMy_day_status8_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status8_10.Controls.Add(Me.lblMy_day8_10_44)
        Me.pnlMy_day_status8_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status8_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status8_10.Name = "pnlMy_day_status8_10"
        Me.pnlMy_day_status8_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status8_10.TabIndex = 10
        '
        'lblMy_day8_10_44
        '
        Me.lblMy_day8_10_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day8_10_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day8_10_44.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day8_10_44.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day8_10_44.Name = "lblMy_day8_10_44"
        Me.lblMy_day8_10_44.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day8_10_44.TabIndex = 104
        Me.lblMy_day8_10_44.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status8_50
        '
        Me.pnlMy_day_status8_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status8_50.Controls.Add(Me.lblMy_day8_50_48)
        Me.pnlMy_day_status8_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status8_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status8_50.Name = "pnlMy_day_status8_50"
        Me.pnlMy_day_status8_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status8_50.TabIndex = 14
        '
        'lblMy_day8_50_48
        '
        Me.lblMy_day8_50_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day8_50_48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day8_50_48.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day8_50_48.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day8_50_48.Name = "lblMy_day8_50_48"
        Me.lblMy_day8_50_48.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day8_50_48.TabIndex = 104
        Me.lblMy_day8_50_48.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status8_40
        '
        Me.pnlMy_day_status8_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status8_40.Controls.Add(Me.lblMy_day8_40_47)
        Me.pnlMy_day_status8_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status8_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status8_40.Name = "pnlMy_day_status8_40"
        Me.pnlMy_day_status8_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status8_40.TabIndex = 13
        '
        'lblMy_day8_40_47
        '
        Me.lblMy_day8_40_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day8_40_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day8_40_47.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day8_40_47.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day8_40_47.Name = "lblMy_day8_40_47"
        Me.lblMy_day8_40_47.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day8_40_47.TabIndex = 104
        Me.lblMy_day8_40_47.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status8_30
        '
        Me.pnlMy_day_status8_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status8_30.Controls.Add(Me.lblMy_day8_30_46)
        Me.pnlMy_day_status8_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status8_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status8_30.Name = "pnlMy_day_status8_30"
        Me.pnlMy_day_status8_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status8_30.TabIndex = 12
        '
        'lblMy_day8_30_46
        '
        Me.lblMy_day8_30_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day8_30_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day8_30_46.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day8_30_46.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day8_30_46.Name = "lblMy_day8_30_46"
        Me.lblMy_day8_30_46.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day8_30_46.TabIndex = 104
        Me.lblMy_day8_30_46.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status8_20
        '
        Me.pnlMy_day_status8_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status8_20.Controls.Add(Me.lblMy_day8_20_45)
        Me.pnlMy_day_status8_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status8_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status8_20.Name = "pnlMy_day_status8_20"
        Me.pnlMy_day_status8_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status8_20.TabIndex = 11
        '
        'lblMy_day8_20_45
        '
        Me.lblMy_day8_20_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day8_20_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day8_20_45.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day8_20_45.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day8_20_45.Name = "lblMy_day8_20_45"
        Me.lblMy_day8_20_45.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day8_20_45.TabIndex = 104
        Me.lblMy_day8_20_45.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1205, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 35)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "7823"
        '
        'pnlMy_day_status8_00
        '
        Me.pnlMy_day_status8_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status8_00.Controls.Add(Me.lblMy_day8_00_43)
        Me.pnlMy_day_status8_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status8_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status8_00.Name = "pnlMy_day_status8_00"
        Me.pnlMy_day_status8_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status8_00.TabIndex = 9
        '
        'lblMy_day8_00_43
        '
        Me.lblMy_day8_00_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day8_00_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day8_00_43.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day8_00_43.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day8_00_43.Name = "lblMy_day8_00_43"
        Me.lblMy_day8_00_43.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day8_00_43.TabIndex = 104
        Me.lblMy_day8_00_43.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day7
        '
        Me.pnlMy_day7.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day7.Controls.Add(Me.chxMy_day7_50_42)
        Me.pnlMy_day7.Controls.Add(Me.chxMy_day7_40_41)
        Me.pnlMy_day7.Controls.Add(Me.chxMy_day7_30_40)
        Me.pnlMy_day7.Controls.Add(Me.chxMy_day7_20_39)
        Me.pnlMy_day7.Controls.Add(Me.chxMy_day7_10_38)
        Me.pnlMy_day7.Controls.Add(Me.chxMy_day7_00_37)
        Me.pnlMy_day7.Controls.Add(Me.lblMy_day_time7)
        Me.pnlMy_day7.Controls.Add(Me.pnlMy_day_status7_10)
        Me.pnlMy_day7.Controls.Add(Me.pnlMy_day_status7_50)
        Me.pnlMy_day7.Controls.Add(Me.pnlMy_day_status7_40)
        Me.pnlMy_day7.Controls.Add(Me.pnlMy_day_status7_30)
        Me.pnlMy_day7.Controls.Add(Me.pnlMy_day_status7_20)
        Me.pnlMy_day7.Controls.Add(Me.Label12)
        Me.pnlMy_day7.Controls.Add(Me.pnlMy_day_status7_00)
        Me.pnlMy_day7.Location = New System.Drawing.Point(6, 426)
        Me.pnlMy_day7.Name = "pnlMy_day7"
        Me.pnlMy_day7.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day7.TabIndex = 98
        '
        'chxMy_day7_50_42
        '
        Me.chxMy_day7_50_42.AutoSize = True
        Me.chxMy_day7_50_42.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day7_50_42.Name = "chxMy_day7_50_42"
        Me.chxMy_day7_50_42.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day7_50_42.TabIndex = 98
        Me.chxMy_day7_50_42.UseVisualStyleBackColor = True
        '
        'chxMy_day7_40_41
        '
        Me.chxMy_day7_40_41.AutoSize = True
        Me.chxMy_day7_40_41.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day7_40_41.Name = "chxMy_day7_40_41"
        Me.chxMy_day7_40_41.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day7_40_41.TabIndex = 97
        Me.chxMy_day7_40_41.UseVisualStyleBackColor = True
        '
        'chxMy_day7_30_40
        '
        Me.chxMy_day7_30_40.AutoSize = True
        Me.chxMy_day7_30_40.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day7_30_40.Name = "chxMy_day7_30_40"
        Me.chxMy_day7_30_40.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day7_30_40.TabIndex = 96
        Me.chxMy_day7_30_40.UseVisualStyleBackColor = True
        '
        'chxMy_day7_20_39
        '
        Me.chxMy_day7_20_39.AutoSize = True
        Me.chxMy_day7_20_39.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day7_20_39.Name = "chxMy_day7_20_39"
        Me.chxMy_day7_20_39.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day7_20_39.TabIndex = 95
        Me.chxMy_day7_20_39.UseVisualStyleBackColor = True
        '
        'chxMy_day7_10_38
        '
        Me.chxMy_day7_10_38.AutoSize = True
        Me.chxMy_day7_10_38.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day7_10_38.Name = "chxMy_day7_10_38"
        Me.chxMy_day7_10_38.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day7_10_38.TabIndex = 94
        Me.chxMy_day7_10_38.UseVisualStyleBackColor = True
        '
        'chxMy_day7_00_37
        '
        Me.chxMy_day7_00_37.AutoSize = True
        Me.chxMy_day7_00_37.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day7_00_37.Name = "chxMy_day7_00_37"
        Me.chxMy_day7_00_37.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day7_00_37.TabIndex = 93
        Me.chxMy_day7_00_37.UseVisualStyleBackColor = True
        '
        'lblMy_day_time7
        '
        Me.lblMy_day_time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time7.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time7.Name = "lblMy_day_time7"
        Me.lblMy_day_time7.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time7.TabIndex = 93
        Me.lblMy_day_time7.Text = "13"
        Me.lblMy_day_time7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status7_10
        '
        Me.pnlMy_day_status7_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status7_10.Controls.Add(Me.lblMy_day7_10_38)
        Me.pnlMy_day_status7_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status7_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status7_10.Name = "pnlMy_day_status7_10"
        Me.pnlMy_day_status7_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status7_10.TabIndex = 10
        '
        'lblMy_day7_10_38
        '
        Me.lblMy_day7_10_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day7_10_38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day7_10_38.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day7_10_38.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day7_10_38.Name = "lblMy_day7_10_38"
        Me.lblMy_day7_10_38.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day7_10_38.TabIndex = 104
        Me.lblMy_day7_10_38.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status7_50
        '
        Me.pnlMy_day_status7_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status7_50.Controls.Add(Me.lblMy_day7_50_42)
        Me.pnlMy_day_status7_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status7_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status7_50.Name = "pnlMy_day_status7_50"
        Me.pnlMy_day_status7_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status7_50.TabIndex = 14
        '
        'lblMy_day7_50_42
        '
        Me.lblMy_day7_50_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day7_50_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day7_50_42.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day7_50_42.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day7_50_42.Name = "lblMy_day7_50_42"
        Me.lblMy_day7_50_42.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day7_50_42.TabIndex = 104
        Me.lblMy_day7_50_42.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status7_40
        '
        Me.pnlMy_day_status7_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status7_40.Controls.Add(Me.lblMy_day7_40_41)
        Me.pnlMy_day_status7_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status7_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status7_40.Name = "pnlMy_day_status7_40"
        Me.pnlMy_day_status7_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status7_40.TabIndex = 13
        '
        'lblMy_day7_40_41
        '
        Me.lblMy_day7_40_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day7_40_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day7_40_41.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day7_40_41.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day7_40_41.Name = "lblMy_day7_40_41"
        Me.lblMy_day7_40_41.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day7_40_41.TabIndex = 104
        Me.lblMy_day7_40_41.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status7_30
        '
        Me.pnlMy_day_status7_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status7_30.Controls.Add(Me.lblMy_day7_30_40)
        Me.pnlMy_day_status7_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status7_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status7_30.Name = "pnlMy_day_status7_30"
        Me.pnlMy_day_status7_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status7_30.TabIndex = 12
        '
        'lblMy_day7_30_40
        '
        Me.lblMy_day7_30_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day7_30_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day7_30_40.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day7_30_40.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day7_30_40.Name = "lblMy_day7_30_40"
        Me.lblMy_day7_30_40.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day7_30_40.TabIndex = 104
        Me.lblMy_day7_30_40.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status7_20
        '
        Me.pnlMy_day_status7_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status7_20.Controls.Add(Me.lblMy_day7_20_39)
        Me.pnlMy_day_status7_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status7_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status7_20.Name = "pnlMy_day_status7_20"
        Me.pnlMy_day_status7_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status7_20.TabIndex = 11
        '
        'lblMy_day7_20_39
        '
        Me.lblMy_day7_20_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day7_20_39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day7_20_39.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day7_20_39.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day7_20_39.Name = "lblMy_day7_20_39"
        Me.lblMy_day7_20_39.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day7_20_39.TabIndex = 104
        Me.lblMy_day7_20_39.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(1205, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(140, 35)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "7823"
        '
        'pnlMy_day_status7_00
        '
        Me.pnlMy_day_status7_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status7_00.Controls.Add(Me.lblMy_day7_00_37)
        Me.pnlMy_day_status7_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status7_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status7_00.Name = "pnlMy_day_status7_00"
        Me.pnlMy_day_status7_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status7_00.TabIndex = 9
        '
        'lblMy_day7_00_37
        '
        Me.lblMy_day7_00_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day7_00_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day7_00_37.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day7_00_37.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day7_00_37.Name = "lblMy_day7_00_37"
        Me.lblMy_day7_00_37.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day7_00_37.TabIndex = 104
        Me.lblMy_day7_00_37.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day6
        '
        Me.pnlMy_day6.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day6.Controls.Add(Me.chxMy_day6_50_36)
        Me.pnlMy_day6.Controls.Add(Me.chxMy_day6_40_35)
        Me.pnlMy_day6.Controls.Add(Me.chxMy_day6_30_34)
        Me.pnlMy_day6.Controls.Add(Me.chxMy_day6_20_33)
        Me.pnlMy_day6.Controls.Add(Me.chxMy_day6_10_32)
        Me.pnlMy_day6.Controls.Add(Me.chxMy_day6_00_31)
        Me.pnlMy_day6.Controls.Add(Me.lblMy_day_time6)
        Me.pnlMy_day6.Controls.Add(Me.pnlMy_day_status6_10)
        Me.pnlMy_day6.Controls.Add(Me.pnlMy_day_status6_50)
        Me.pnlMy_day6.Controls.Add(Me.pnlMy_day_status6_40)
        Me.pnlMy_day6.Controls.Add(Me.pnlMy_day_status6_30)
        Me.pnlMy_day6.Controls.Add(Me.pnlMy_day_status6_20)
        Me.pnlMy_day6.Controls.Add(Me.Label10)
        Me.pnlMy_day6.Controls.Add(Me.pnlMy_day_status6_00)
        Me.pnlMy_day6.Location = New System.Drawing.Point(6, 360)
        Me.pnlMy_day6.Name = "pnlMy_day6"
        Me.pnlMy_day6.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day6.TabIndex = 97
        '
        'chxMy_day6_50_36
        '
        Me.chxMy_day6_50_36.AutoSize = True
        Me.chxMy_day6_50_36.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day6_50_36.Name = "chxMy_day6_50_36"
        Me.chxMy_day6_50_36.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day6_50_36.TabIndex = 98
        Me.chxMy_day6_50_36.UseVisualStyleBackColor = True
        '
        'chxMy_day6_40_35
        '
        Me.chxMy_day6_40_35.AutoSize = True
        Me.chxMy_day6_40_35.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day6_40_35.Name = "chxMy_day6_40_35"
        Me.chxMy_day6_40_35.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day6_40_35.TabIndex = 97
        Me.chxMy_day6_40_35.UseVisualStyleBackColor = True
        '
        'chxMy_day6_30_34
        '
        Me.chxMy_day6_30_34.AutoSize = True
        Me.chxMy_day6_30_34.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day6_30_34.Name = "chxMy_day6_30_34"
        Me.chxMy_day6_30_34.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day6_30_34.TabIndex = 96
        Me.chxMy_day6_30_34.UseVisualStyleBackColor = True
        '
        'chxMy_day6_20_33
        '
        Me.chxMy_day6_20_33.AutoSize = True
        Me.chxMy_day6_20_33.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day6_20_33.Name = "chxMy_day6_20_33"
        Me.chxMy_day6_20_33.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day6_20_33.TabIndex = 95
        Me.chxMy_day6_20_33.UseVisualStyleBackColor = True
        '
        'chxMy_day6_10_32
        '
        Me.chxMy_day6_10_32.AutoSize = True
        Me.chxMy_day6_10_32.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day6_10_32.Name = "chxMy_day6_10_32"
        Me.chxMy_day6_10_32.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day6_10_32.TabIndex = 94
        Me.chxMy_day6_10_32.UseVisualStyleBackColor = True
        '
        'chxMy_day6_00_31
        '
        Me.chxMy_day6_00_31.AutoSize = True
        Me.chxMy_day6_00_31.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day6_00_31.Name = "chxMy_day6_00_31"
        Me.chxMy_day6_00_31.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day6_00_31.TabIndex = 93
        Me.chxMy_day6_00_31.UseVisualStyleBackColor = True
        '
        'lblMy_day_time6
        '
        Me.lblMy_day_time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time6.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time6.Name = "lblMy_day_time6"
        Me.lblMy_day_time6.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time6.TabIndex = 93
        Me.lblMy_day_time6.Text = "12"
        Me.lblMy_day_time6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status6_10
        '
        Me.pnlMy_day_status6_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status6_10.Controls.Add(Me.lblMy_day6_10_32)
        Me.pnlMy_day_status6_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status6_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status6_10.Name = "pnlMy_day_status6_10"
        Me.pnlMy_day_status6_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status6_10.TabIndex = 10
        '
        'lblMy_day6_10_32
        '
        Me.lblMy_day6_10_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day6_10_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day6_10_32.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day6_10_32.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day6_10_32.Name = "lblMy_day6_10_32"
        Me.lblMy_day6_10_32.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day6_10_32.TabIndex = 104
        Me.lblMy_day6_10_32.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status6_50
        '
        Me.pnlMy_day_status6_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status6_50.Controls.Add(Me.lblMy_day6_50_36)
        Me.pnlMy_day_status6_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status6_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status6_50.Name = "pnlMy_day_status6_50"
        Me.pnlMy_day_status6_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status6_50.TabIndex = 14
        '
        'lblMy_day6_50_36
        '
        Me.lblMy_day6_50_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day6_50_36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day6_50_36.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day6_50_36.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day6_50_36.Name = "lblMy_day6_50_36"
        Me.lblMy_day6_50_36.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day6_50_36.TabIndex = 104
        Me.lblMy_day6_50_36.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status6_40
        '
        Me.pnlMy_day_status6_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status6_40.Controls.Add(Me.lblMy_day6_40_35)
        Me.pnlMy_day_status6_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status6_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status6_40.Name = "pnlMy_day_status6_40"
        Me.pnlMy_day_status6_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status6_40.TabIndex = 13
        '
        'lblMy_day6_40_35
        '
        Me.lblMy_day6_40_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day6_40_35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day6_40_35.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day6_40_35.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day6_40_35.Name = "lblMy_day6_40_35"
        Me.lblMy_day6_40_35.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day6_40_35.TabIndex = 104
        Me.lblMy_day6_40_35.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status6_30
        '
        Me.pnlMy_day_status6_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status6_30.Controls.Add(Me.lblMy_day6_30_34)
        Me.pnlMy_day_status6_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status6_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status6_30.Name = "pnlMy_day_status6_30"
        Me.pnlMy_day_status6_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status6_30.TabIndex = 12
        '
        'lblMy_day6_30_34
        '
        Me.lblMy_day6_30_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day6_30_34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day6_30_34.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day6_30_34.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day6_30_34.Name = "lblMy_day6_30_34"
        Me.lblMy_day6_30_34.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day6_30_34.TabIndex = 104
        Me.lblMy_day6_30_34.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status6_20
        '
        Me.pnlMy_day_status6_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status6_20.Controls.Add(Me.lblMy_day6_20_33)
        Me.pnlMy_day_status6_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status6_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status6_20.Name = "pnlMy_day_status6_20"
        Me.pnlMy_day_status6_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status6_20.TabIndex = 11
        '
        'lblMy_day6_20_33
        '
        Me.lblMy_day6_20_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day6_20_33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day6_20_33.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day6_20_33.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day6_20_33.Name = "lblMy_day6_20_33"
        Me.lblMy_day6_20_33.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day6_20_33.TabIndex = 104
        Me.lblMy_day6_20_33.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(1205, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 35)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "7823"
        '
        'pnlMy_day_status6_00
        '
        Me.pnlMy_day_status6_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status6_00.Controls.Add(Me.lblMy_day6_00_31)
        Me.pnlMy_day_status6_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status6_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status6_00.Name = "pnlMy_day_status6_00"
        Me.pnlMy_day_status6_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status6_00.TabIndex = 9
        '
        'lblMy_day6_00_31
        '
        Me.lblMy_day6_00_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day6_00_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day6_00_31.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day6_00_31.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day6_00_31.Name = "lblMy_day6_00_31"
        Me.lblMy_day6_00_31.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day6_00_31.TabIndex = 104
        Me.lblMy_day6_00_31.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day5
        '
        Me.pnlMy_day5.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day5.Controls.Add(Me.chxMy_day5_50_30)
        Me.pnlMy_day5.Controls.Add(Me.chxMy_day5_40_29)
        Me.pnlMy_day5.Controls.Add(Me.chxMy_day5_30_28)
        Me.pnlMy_day5.Controls.Add(Me.chxMy_day5_20_27)
        Me.pnlMy_day5.Controls.Add(Me.chxMy_day5_10_26)
        Me.pnlMy_day5.Controls.Add(Me.chxMy_day5_00_25)
        Me.pnlMy_day5.Controls.Add(Me.lblMy_day_time5)
        Me.pnlMy_day5.Controls.Add(Me.pnlMy_day_status5_10)
        Me.pnlMy_day5.Controls.Add(Me.pnlMy_day_status5_50)
        Me.pnlMy_day5.Controls.Add(Me.pnlMy_day_status5_40)
        Me.pnlMy_day5.Controls.Add(Me.pnlMy_day_status5_30)
        Me.pnlMy_day5.Controls.Add(Me.pnlMy_day_status5_20)
        Me.pnlMy_day5.Controls.Add(Me.Label8)
        Me.pnlMy_day5.Controls.Add(Me.pnlMy_day_status5_00)
        Me.pnlMy_day5.Location = New System.Drawing.Point(6, 295)
        Me.pnlMy_day5.Name = "pnlMy_day5"
        Me.pnlMy_day5.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day5.TabIndex = 96
        '
        'chxMy_day5_50_30
        '
        Me.chxMy_day5_50_30.AutoSize = True
        Me.chxMy_day5_50_30.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day5_50_30.Name = "chxMy_day5_50_30"
        Me.chxMy_day5_50_30.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day5_50_30.TabIndex = 98
        Me.chxMy_day5_50_30.UseVisualStyleBackColor = True
        '
        'chxMy_day5_40_29
        '
        Me.chxMy_day5_40_29.AutoSize = True
        Me.chxMy_day5_40_29.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day5_40_29.Name = "chxMy_day5_40_29"
        Me.chxMy_day5_40_29.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day5_40_29.TabIndex = 97
        Me.chxMy_day5_40_29.UseVisualStyleBackColor = True
        '
        'chxMy_day5_30_28
        '
        Me.chxMy_day5_30_28.AutoSize = True
        Me.chxMy_day5_30_28.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day5_30_28.Name = "chxMy_day5_30_28"
        Me.chxMy_day5_30_28.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day5_30_28.TabIndex = 96
        Me.chxMy_day5_30_28.UseVisualStyleBackColor = True
        '
        'chxMy_day5_20_27
        '
        Me.chxMy_day5_20_27.AutoSize = True
        Me.chxMy_day5_20_27.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day5_20_27.Name = "chxMy_day5_20_27"
        Me.chxMy_day5_20_27.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day5_20_27.TabIndex = 95
        Me.chxMy_day5_20_27.UseVisualStyleBackColor = True
        '
        'chxMy_day5_10_26
        '
        Me.chxMy_day5_10_26.AutoSize = True
        Me.chxMy_day5_10_26.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day5_10_26.Name = "chxMy_day5_10_26"
        Me.chxMy_day5_10_26.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day5_10_26.TabIndex = 94
        Me.chxMy_day5_10_26.UseVisualStyleBackColor = True
        '
        'chxMy_day5_00_25
        '
        Me.chxMy_day5_00_25.AutoSize = True
        Me.chxMy_day5_00_25.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day5_00_25.Name = "chxMy_day5_00_25"
        Me.chxMy_day5_00_25.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day5_00_25.TabIndex = 93
        Me.chxMy_day5_00_25.UseVisualStyleBackColor = True
        '
        'lblMy_day_time5
        '
        Me.lblMy_day_time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time5.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time5.Name = "lblMy_day_time5"
        Me.lblMy_day_time5.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time5.TabIndex = 93
        Me.lblMy_day_time5.Text = "11"
        Me.lblMy_day_time5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status5_10
        '
        Me.pnlMy_day_status5_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status5_10.Controls.Add(Me.lblMy_day5_10_26)
        Me.pnlMy_day_status5_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status5_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status5_10.Name = "pnlMy_day_status5_10"
        Me.pnlMy_day_status5_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status5_10.TabIndex = 10
        '
        'lblMy_day5_10_26
        '
        Me.lblMy_day5_10_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day5_10_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day5_10_26.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day5_10_26.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day5_10_26.Name = "lblMy_day5_10_26"
        Me.lblMy_day5_10_26.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day5_10_26.TabIndex = 104
        Me.lblMy_day5_10_26.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status5_50
        '
        Me.pnlMy_day_status5_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status5_50.Controls.Add(Me.lblMy_day5_30)
        Me.pnlMy_day_status5_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status5_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status5_50.Name = "pnlMy_day_status5_50"
        Me.pnlMy_day_status5_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status5_50.TabIndex = 14
        '
        'lblMy_day5_30
        '
        Me.lblMy_day5_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day5_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day5_30.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day5_30.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day5_30.Name = "lblMy_day5_30"
        Me.lblMy_day5_30.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day5_30.TabIndex = 104
        Me.lblMy_day5_30.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status5_40
        '
        Me.pnlMy_day_status5_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status5_40.Controls.Add(Me.lblMy_day5_40_29)
        Me.pnlMy_day_status5_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status5_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status5_40.Name = "pnlMy_day_status5_40"
        Me.pnlMy_day_status5_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status5_40.TabIndex = 13
        '
        'lblMy_day5_40_29
        '
        Me.lblMy_day5_40_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day5_40_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day5_40_29.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day5_40_29.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day5_40_29.Name = "lblMy_day5_40_29"
        Me.lblMy_day5_40_29.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day5_40_29.TabIndex = 104
        Me.lblMy_day5_40_29.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status5_30
        '
        Me.pnlMy_day_status5_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status5_30.Controls.Add(Me.lblMy_day5_30_28)
        Me.pnlMy_day_status5_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status5_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status5_30.Name = "pnlMy_day_status5_30"
        Me.pnlMy_day_status5_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status5_30.TabIndex = 12
        '
        'lblMy_day5_30_28
        '
        Me.lblMy_day5_30_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day5_30_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day5_30_28.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day5_30_28.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day5_30_28.Name = "lblMy_day5_30_28"
        Me.lblMy_day5_30_28.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day5_30_28.TabIndex = 104
        Me.lblMy_day5_30_28.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status5_20
        '
        Me.pnlMy_day_status5_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status5_20.Controls.Add(Me.lblMy_day5_20_27)
        Me.pnlMy_day_status5_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status5_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status5_20.Name = "pnlMy_day_status5_20"
        Me.pnlMy_day_status5_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status5_20.TabIndex = 11
        '
        'lblMy_day5_20_27
        '
        Me.lblMy_day5_20_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day5_20_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day5_20_27.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day5_20_27.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day5_20_27.Name = "lblMy_day5_20_27"
        Me.lblMy_day5_20_27.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day5_20_27.TabIndex = 104
        Me.lblMy_day5_20_27.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(1205, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 35)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "7823"
        '
        'pnlMy_day_status5_00
        '
        Me.pnlMy_day_status5_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status5_00.Controls.Add(Me.lblMy_day5_00_25)
        Me.pnlMy_day_status5_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status5_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status5_00.Name = "pnlMy_day_status5_00"
        Me.pnlMy_day_status5_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status5_00.TabIndex = 9
        '
        'lblMy_day5_00_25
        '
        Me.lblMy_day5_00_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day5_00_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day5_00_25.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day5_00_25.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day5_00_25.Name = "lblMy_day5_00_25"
        Me.lblMy_day5_00_25.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day5_00_25.TabIndex = 104
        Me.lblMy_day5_00_25.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day4
        '
        Me.pnlMy_day4.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day4.Controls.Add(Me.chxMy_day4_50_24)
        Me.pnlMy_day4.Controls.Add(Me.chxMy_day4_40_23)
        Me.pnlMy_day4.Controls.Add(Me.chxMy_day4_30_22)
        Me.pnlMy_day4.Controls.Add(Me.chxMy_day4_20_21)
        Me.pnlMy_day4.Controls.Add(Me.chxMy_day4_10_20)
        Me.pnlMy_day4.Controls.Add(Me.chxMy_day4_00_19)
        Me.pnlMy_day4.Controls.Add(Me.lblMy_day_time4)
        Me.pnlMy_day4.Controls.Add(Me.pnlMy_day_status4_10)
        Me.pnlMy_day4.Controls.Add(Me.pnlMy_day_status4_50)
        Me.pnlMy_day4.Controls.Add(Me.pnlMy_day_status4_40)
        Me.pnlMy_day4.Controls.Add(Me.pnlMy_day_status4_30)
        Me.pnlMy_day4.Controls.Add(Me.pnlMy_day_status4_20)
        Me.pnlMy_day4.Controls.Add(Me.Label6)
        Me.pnlMy_day4.Controls.Add(Me.pnlMy_day_status4_00)
        Me.pnlMy_day4.Location = New System.Drawing.Point(6, 230)
        Me.pnlMy_day4.Name = "pnlMy_day4"
        Me.pnlMy_day4.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day4.TabIndex = 95
        '
        'chxMy_day4_50_24
        '
        Me.chxMy_day4_50_24.AutoSize = True
        Me.chxMy_day4_50_24.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day4_50_24.Name = "chxMy_day4_50_24"
        Me.chxMy_day4_50_24.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day4_50_24.TabIndex = 98
        Me.chxMy_day4_50_24.UseVisualStyleBackColor = True
        '
        'chxMy_day4_40_23
        '
        Me.chxMy_day4_40_23.AutoSize = True
        Me.chxMy_day4_40_23.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day4_40_23.Name = "chxMy_day4_40_23"
        Me.chxMy_day4_40_23.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day4_40_23.TabIndex = 97
        Me.chxMy_day4_40_23.UseVisualStyleBackColor = True
        '
        'chxMy_day4_30_22
        '
        Me.chxMy_day4_30_22.AutoSize = True
        Me.chxMy_day4_30_22.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day4_30_22.Name = "chxMy_day4_30_22"
        Me.chxMy_day4_30_22.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day4_30_22.TabIndex = 96
        Me.chxMy_day4_30_22.UseVisualStyleBackColor = True
        '
        'chxMy_day4_20_21
        '
        Me.chxMy_day4_20_21.AutoSize = True
        Me.chxMy_day4_20_21.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day4_20_21.Name = "chxMy_day4_20_21"
        Me.chxMy_day4_20_21.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day4_20_21.TabIndex = 95
        Me.chxMy_day4_20_21.UseVisualStyleBackColor = True
        '
        'chxMy_day4_10_20
        '
        Me.chxMy_day4_10_20.AutoSize = True
        Me.chxMy_day4_10_20.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day4_10_20.Name = "chxMy_day4_10_20"
        Me.chxMy_day4_10_20.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day4_10_20.TabIndex = 94
        Me.chxMy_day4_10_20.UseVisualStyleBackColor = True
        '
        'chxMy_day4_00_19
        '
        Me.chxMy_day4_00_19.AutoSize = True
        Me.chxMy_day4_00_19.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day4_00_19.Name = "chxMy_day4_00_19"
        Me.chxMy_day4_00_19.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day4_00_19.TabIndex = 93
        Me.chxMy_day4_00_19.UseVisualStyleBackColor = True
        '
        'lblMy_day_time4
        '
        Me.lblMy_day_time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time4.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time4.Name = "lblMy_day_time4"
        Me.lblMy_day_time4.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time4.TabIndex = 93
        Me.lblMy_day_time4.Text = "10"
        Me.lblMy_day_time4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status4_10
        '
        Me.pnlMy_day_status4_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status4_10.Controls.Add(Me.lblMy_day4_10_20)
        Me.pnlMy_day_status4_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status4_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status4_10.Name = "pnlMy_day_status4_10"
        Me.pnlMy_day_status4_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status4_10.TabIndex = 10
        '
        'lblMy_day4_10_20
        '
        Me.lblMy_day4_10_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day4_10_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day4_10_20.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day4_10_20.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day4_10_20.Name = "lblMy_day4_10_20"
        Me.lblMy_day4_10_20.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day4_10_20.TabIndex = 104
        Me.lblMy_day4_10_20.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status4_50
        '
        Me.pnlMy_day_status4_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status4_50.Controls.Add(Me.lblMy_day4_50_24)
        Me.pnlMy_day_status4_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status4_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status4_50.Name = "pnlMy_day_status4_50"
        Me.pnlMy_day_status4_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status4_50.TabIndex = 14
        '
        'lblMy_day4_50_24
        '
        Me.lblMy_day4_50_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day4_50_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day4_50_24.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day4_50_24.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day4_50_24.Name = "lblMy_day4_50_24"
        Me.lblMy_day4_50_24.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day4_50_24.TabIndex = 104
        Me.lblMy_day4_50_24.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status4_40
        '
        Me.pnlMy_day_status4_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status4_40.Controls.Add(Me.lblMy_day4_40_23)
        Me.pnlMy_day_status4_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status4_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status4_40.Name = "pnlMy_day_status4_40"
        Me.pnlMy_day_status4_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status4_40.TabIndex = 13
        '
        'lblMy_day4_40_23
        '
        Me.lblMy_day4_40_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day4_40_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day4_40_23.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day4_40_23.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day4_40_23.Name = "lblMy_day4_40_23"
        Me.lblMy_day4_40_23.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day4_40_23.TabIndex = 104
        Me.lblMy_day4_40_23.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status4_30
        '
        Me.pnlMy_day_status4_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status4_30.Controls.Add(Me.lblMy_day4_30_22)
        Me.pnlMy_day_status4_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status4_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status4_30.Name = "pnlMy_day_status4_30"
        Me.pnlMy_day_status4_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status4_30.TabIndex = 12
        '
        'lblMy_day4_30_22
        '
        Me.lblMy_day4_30_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day4_30_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day4_30_22.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day4_30_22.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day4_30_22.Name = "lblMy_day4_30_22"
        Me.lblMy_day4_30_22.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day4_30_22.TabIndex = 104
        Me.lblMy_day4_30_22.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status4_20
        '
        Me.pnlMy_day_status4_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status4_20.Controls.Add(Me.lblMy_day4_20_21)
        Me.pnlMy_day_status4_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status4_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status4_20.Name = "pnlMy_day_status4_20"
        Me.pnlMy_day_status4_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status4_20.TabIndex = 11
        '
        'lblMy_day4_20_21
        '
        Me.lblMy_day4_20_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day4_20_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day4_20_21.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day4_20_21.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day4_20_21.Name = "lblMy_day4_20_21"
        Me.lblMy_day4_20_21.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day4_20_21.TabIndex = 104
        Me.lblMy_day4_20_21.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1205, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 35)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "7823"
        '
        'pnlMy_day_status4_00
        '
        Me.pnlMy_day_status4_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status4_00.Controls.Add(Me.lblMy_day4_00_19)
        Me.pnlMy_day_status4_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status4_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status4_00.Name = "pnlMy_day_status4_00"
        Me.pnlMy_day_status4_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status4_00.TabIndex = 9
        '
        'lblMy_day4_00_19
        '
        Me.lblMy_day4_00_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day4_00_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day4_00_19.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day4_00_19.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day4_00_19.Name = "lblMy_day4_00_19"
        Me.lblMy_day4_00_19.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day4_00_19.TabIndex = 104
        Me.lblMy_day4_00_19.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day3
        '
        Me.pnlMy_day3.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day3.Controls.Add(Me.chxMy_day3_50_18)
        Me.pnlMy_day3.Controls.Add(Me.chxMy_day3_40_17)
        Me.pnlMy_day3.Controls.Add(Me.chxMy_day3_30_16)
        Me.pnlMy_day3.Controls.Add(Me.chxMy_day3_20_15)
        Me.pnlMy_day3.Controls.Add(Me.chxMy_day3_10_14)
        Me.pnlMy_day3.Controls.Add(Me.chxMy_day3_00_13)
        Me.pnlMy_day3.Controls.Add(Me.lblMy_day_time3)
        Me.pnlMy_day3.Controls.Add(Me.pnlMy_day_status3_10)
        Me.pnlMy_day3.Controls.Add(Me.pnlMy_day_status3_50)
        Me.pnlMy_day3.Controls.Add(Me.pnlMy_day_status3_40)
        Me.pnlMy_day3.Controls.Add(Me.pnlMy_day_status3_30)
        Me.pnlMy_day3.Controls.Add(Me.pnlMy_day_status3_20)
        Me.pnlMy_day3.Controls.Add(Me.Label4)
        Me.pnlMy_day3.Controls.Add(Me.pnlMy_day_status3_00)
        Me.pnlMy_day3.Location = New System.Drawing.Point(6, 166)
        Me.pnlMy_day3.Name = "pnlMy_day3"
        Me.pnlMy_day3.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day3.TabIndex = 94
        '
        'chxMy_day3_50_18
        '
        Me.chxMy_day3_50_18.AutoSize = True
        Me.chxMy_day3_50_18.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day3_50_18.Name = "chxMy_day3_50_18"
        Me.chxMy_day3_50_18.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day3_50_18.TabIndex = 98
        Me.chxMy_day3_50_18.UseVisualStyleBackColor = True
        '
        'chxMy_day3_40_17
        '
        Me.chxMy_day3_40_17.AutoSize = True
        Me.chxMy_day3_40_17.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day3_40_17.Name = "chxMy_day3_40_17"
        Me.chxMy_day3_40_17.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day3_40_17.TabIndex = 97
        Me.chxMy_day3_40_17.UseVisualStyleBackColor = True
        '
        'chxMy_day3_30_16
        '
        Me.chxMy_day3_30_16.AutoSize = True
        Me.chxMy_day3_30_16.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day3_30_16.Name = "chxMy_day3_30_16"
        Me.chxMy_day3_30_16.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day3_30_16.TabIndex = 96
        Me.chxMy_day3_30_16.UseVisualStyleBackColor = True
        '
        'chxMy_day3_20_15
        '
        Me.chxMy_day3_20_15.AutoSize = True
        Me.chxMy_day3_20_15.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day3_20_15.Name = "chxMy_day3_20_15"
        Me.chxMy_day3_20_15.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day3_20_15.TabIndex = 95
        Me.chxMy_day3_20_15.UseVisualStyleBackColor = True
        '
        'chxMy_day3_10_14
        '
        Me.chxMy_day3_10_14.AutoSize = True
        Me.chxMy_day3_10_14.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day3_10_14.Name = "chxMy_day3_10_14"
        Me.chxMy_day3_10_14.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day3_10_14.TabIndex = 94
        Me.chxMy_day3_10_14.UseVisualStyleBackColor = True
        '
        'chxMy_day3_00_13
        '
        Me.chxMy_day3_00_13.AutoSize = True
        Me.chxMy_day3_00_13.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day3_00_13.Name = "chxMy_day3_00_13"
        Me.chxMy_day3_00_13.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day3_00_13.TabIndex = 93
        Me.chxMy_day3_00_13.UseVisualStyleBackColor = True
        '
        'lblMy_day_time3
        '
        Me.lblMy_day_time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time3.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time3.Name = "lblMy_day_time3"
        Me.lblMy_day_time3.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time3.TabIndex = 93
        Me.lblMy_day_time3.Text = "09"
        Me.lblMy_day_time3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status3_10
        '
        Me.pnlMy_day_status3_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status3_10.Controls.Add(Me.lblMy_day3_10_14)
        Me.pnlMy_day_status3_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status3_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status3_10.Name = "pnlMy_day_status3_10"
        Me.pnlMy_day_status3_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status3_10.TabIndex = 10
        '
        'lblMy_day3_10_14
        '
        Me.lblMy_day3_10_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day3_10_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day3_10_14.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day3_10_14.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day3_10_14.Name = "lblMy_day3_10_14"
        Me.lblMy_day3_10_14.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day3_10_14.TabIndex = 104
        Me.lblMy_day3_10_14.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status3_50
        '
        Me.pnlMy_day_status3_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status3_50.Controls.Add(Me.lblMy_day3_50_18)
        Me.pnlMy_day_status3_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status3_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status3_50.Name = "pnlMy_day_status3_50"
        Me.pnlMy_day_status3_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status3_50.TabIndex = 14
        '
        'lblMy_day3_50_18
        '
        Me.lblMy_day3_50_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day3_50_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day3_50_18.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day3_50_18.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day3_50_18.Name = "lblMy_day3_50_18"
        Me.lblMy_day3_50_18.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day3_50_18.TabIndex = 104
        Me.lblMy_day3_50_18.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status3_40
        '
        Me.pnlMy_day_status3_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status3_40.Controls.Add(Me.lblMy_day3_40_17)
        Me.pnlMy_day_status3_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status3_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status3_40.Name = "pnlMy_day_status3_40"
        Me.pnlMy_day_status3_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status3_40.TabIndex = 13
        '
        'lblMy_day3_40_17
        '
        Me.lblMy_day3_40_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day3_40_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day3_40_17.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day3_40_17.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day3_40_17.Name = "lblMy_day3_40_17"
        Me.lblMy_day3_40_17.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day3_40_17.TabIndex = 104
        Me.lblMy_day3_40_17.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status3_30
        '
        Me.pnlMy_day_status3_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status3_30.Controls.Add(Me.lblMy_day3_30_16)
        Me.pnlMy_day_status3_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status3_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status3_30.Name = "pnlMy_day_status3_30"
        Me.pnlMy_day_status3_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status3_30.TabIndex = 12
        '
        'lblMy_day3_30_16
        '
        Me.lblMy_day3_30_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day3_30_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day3_30_16.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day3_30_16.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day3_30_16.Name = "lblMy_day3_30_16"
        Me.lblMy_day3_30_16.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day3_30_16.TabIndex = 104
        Me.lblMy_day3_30_16.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status3_20
        '
        Me.pnlMy_day_status3_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status3_20.Controls.Add(Me.lblMy_day3_20_15)
        Me.pnlMy_day_status3_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status3_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status3_20.Name = "pnlMy_day_status3_20"
        Me.pnlMy_day_status3_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status3_20.TabIndex = 11
        '
        'lblMy_day3_20_15
        '
        Me.lblMy_day3_20_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day3_20_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day3_20_15.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day3_20_15.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day3_20_15.Name = "lblMy_day3_20_15"
        Me.lblMy_day3_20_15.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day3_20_15.TabIndex = 104
        Me.lblMy_day3_20_15.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1205, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 35)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "7823"
        '
        'pnlMy_day_status3_00
        '
        Me.pnlMy_day_status3_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status3_00.Controls.Add(Me.lblMy_day3_00_13)
        Me.pnlMy_day_status3_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status3_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status3_00.Name = "pnlMy_day_status3_00"
        Me.pnlMy_day_status3_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status3_00.TabIndex = 9
        '
        'lblMy_day3_00_13
        '
        Me.lblMy_day3_00_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day3_00_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day3_00_13.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day3_00_13.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day3_00_13.Name = "lblMy_day3_00_13"
        Me.lblMy_day3_00_13.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day3_00_13.TabIndex = 104
        Me.lblMy_day3_00_13.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day2
        '
        Me.pnlMy_day2.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day2.Controls.Add(Me.chxMy_day2_50_12)
        Me.pnlMy_day2.Controls.Add(Me.chxMy_day2_40_11)
        Me.pnlMy_day2.Controls.Add(Me.chxMy_day2_30_10)
        Me.pnlMy_day2.Controls.Add(Me.chxMy_day2_20_9)
        Me.pnlMy_day2.Controls.Add(Me.chxMy_day2_10_8)
        Me.pnlMy_day2.Controls.Add(Me.chxMy_day2_00_7)
        Me.pnlMy_day2.Controls.Add(Me.lblMy_day_time2)
        Me.pnlMy_day2.Controls.Add(Me.pnlMy_day_status2_10)
        Me.pnlMy_day2.Controls.Add(Me.pnlMy_day_status2_50)
        Me.pnlMy_day2.Controls.Add(Me.pnlMy_day_status2_40)
        Me.pnlMy_day2.Controls.Add(Me.pnlMy_day_status2_30)
        Me.pnlMy_day2.Controls.Add(Me.pnlMy_day_status2_20)
        Me.pnlMy_day2.Controls.Add(Me.Label2)
        Me.pnlMy_day2.Controls.Add(Me.pnlMy_day_status2_00)
        Me.pnlMy_day2.Location = New System.Drawing.Point(6, 102)
        Me.pnlMy_day2.Name = "pnlMy_day2"
        Me.pnlMy_day2.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day2.TabIndex = 93
        '
        'chxMy_day2_50_12
        '
        Me.chxMy_day2_50_12.AutoSize = True
        Me.chxMy_day2_50_12.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day2_50_12.Name = "chxMy_day2_50_12"
        Me.chxMy_day2_50_12.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day2_50_12.TabIndex = 98
        Me.chxMy_day2_50_12.UseVisualStyleBackColor = True
        '
        'chxMy_day2_40_11
        '
        Me.chxMy_day2_40_11.AutoSize = True
        Me.chxMy_day2_40_11.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day2_40_11.Name = "chxMy_day2_40_11"
        Me.chxMy_day2_40_11.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day2_40_11.TabIndex = 97
        Me.chxMy_day2_40_11.UseVisualStyleBackColor = True
        '
        'chxMy_day2_30_10
        '
        Me.chxMy_day2_30_10.AutoSize = True
        Me.chxMy_day2_30_10.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day2_30_10.Name = "chxMy_day2_30_10"
        Me.chxMy_day2_30_10.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day2_30_10.TabIndex = 96
        Me.chxMy_day2_30_10.UseVisualStyleBackColor = True
        '
        'chxMy_day2_20_9
        '
        Me.chxMy_day2_20_9.AutoSize = True
        Me.chxMy_day2_20_9.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day2_20_9.Name = "chxMy_day2_20_9"
        Me.chxMy_day2_20_9.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day2_20_9.TabIndex = 95
        Me.chxMy_day2_20_9.UseVisualStyleBackColor = True
        '
        'chxMy_day2_10_8
        '
        Me.chxMy_day2_10_8.AutoSize = True
        Me.chxMy_day2_10_8.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day2_10_8.Name = "chxMy_day2_10_8"
        Me.chxMy_day2_10_8.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day2_10_8.TabIndex = 94
        Me.chxMy_day2_10_8.UseVisualStyleBackColor = True
        '
        'chxMy_day2_00_7
        '
        Me.chxMy_day2_00_7.AutoSize = True
        Me.chxMy_day2_00_7.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day2_00_7.Name = "chxMy_day2_00_7"
        Me.chxMy_day2_00_7.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day2_00_7.TabIndex = 93
        Me.chxMy_day2_00_7.UseVisualStyleBackColor = True
        '
        'lblMy_day_time2
        '
        Me.lblMy_day_time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time2.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time2.Name = "lblMy_day_time2"
        Me.lblMy_day_time2.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time2.TabIndex = 93
        Me.lblMy_day_time2.Text = "08"
        Me.lblMy_day_time2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status2_10
        '
        Me.pnlMy_day_status2_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status2_10.Controls.Add(Me.lblMy_day2_10_8)
        Me.pnlMy_day_status2_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status2_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status2_10.Name = "pnlMy_day_status2_10"
        Me.pnlMy_day_status2_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status2_10.TabIndex = 10
        '
        'lblMy_day2_10_8
        '
        Me.lblMy_day2_10_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day2_10_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day2_10_8.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day2_10_8.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day2_10_8.Name = "lblMy_day2_10_8"
        Me.lblMy_day2_10_8.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day2_10_8.TabIndex = 104
        Me.lblMy_day2_10_8.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status2_50
        '
        Me.pnlMy_day_status2_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status2_50.Controls.Add(Me.lblMy_day2_50_12)
        Me.pnlMy_day_status2_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status2_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status2_50.Name = "pnlMy_day_status2_50"
        Me.pnlMy_day_status2_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status2_50.TabIndex = 14
        '
        'lblMy_day2_50_12
        '
        Me.lblMy_day2_50_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day2_50_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day2_50_12.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day2_50_12.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day2_50_12.Name = "lblMy_day2_50_12"
        Me.lblMy_day2_50_12.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day2_50_12.TabIndex = 104
        Me.lblMy_day2_50_12.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status2_40
        '
        Me.pnlMy_day_status2_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status2_40.Controls.Add(Me.lblMy_day2_40_11)
        Me.pnlMy_day_status2_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status2_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status2_40.Name = "pnlMy_day_status2_40"
        Me.pnlMy_day_status2_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status2_40.TabIndex = 13
        '
        'lblMy_day2_40_11
        '
        Me.lblMy_day2_40_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day2_40_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day2_40_11.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day2_40_11.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day2_40_11.Name = "lblMy_day2_40_11"
        Me.lblMy_day2_40_11.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day2_40_11.TabIndex = 104
        Me.lblMy_day2_40_11.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status2_30
        '
        Me.pnlMy_day_status2_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status2_30.Controls.Add(Me.lblMy_day2_30_10)
        Me.pnlMy_day_status2_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status2_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status2_30.Name = "pnlMy_day_status2_30"
        Me.pnlMy_day_status2_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status2_30.TabIndex = 12
        '
        'lblMy_day2_30_10
        '
        Me.lblMy_day2_30_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day2_30_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day2_30_10.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day2_30_10.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day2_30_10.Name = "lblMy_day2_30_10"
        Me.lblMy_day2_30_10.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day2_30_10.TabIndex = 104
        Me.lblMy_day2_30_10.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status2_20
        '
        Me.pnlMy_day_status2_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status2_20.Controls.Add(Me.lblMy_day2_20_9)
        Me.pnlMy_day_status2_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status2_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status2_20.Name = "pnlMy_day_status2_20"
        Me.pnlMy_day_status2_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status2_20.TabIndex = 11
        '
        'lblMy_day2_20_9
        '
        Me.lblMy_day2_20_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day2_20_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day2_20_9.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day2_20_9.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day2_20_9.Name = "lblMy_day2_20_9"
        Me.lblMy_day2_20_9.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day2_20_9.TabIndex = 104
        Me.lblMy_day2_20_9.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1205, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 35)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "7823"
        '
        'pnlMy_day_status2_00
        '
        Me.pnlMy_day_status2_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status2_00.Controls.Add(Me.lblMy_day2_00_7)
        Me.pnlMy_day_status2_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status2_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status2_00.Name = "pnlMy_day_status2_00"
        Me.pnlMy_day_status2_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status2_00.TabIndex = 9
        '
        'lblMy_day2_00_7
        '
        Me.lblMy_day2_00_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day2_00_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day2_00_7.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day2_00_7.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day2_00_7.Name = "lblMy_day2_00_7"
        Me.lblMy_day2_00_7.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day2_00_7.TabIndex = 104
        Me.lblMy_day2_00_7.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'btnChange_to_run_time
        '
        Me.btnChange_to_run_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChange_to_run_time.Location = New System.Drawing.Point(855, 10)
        Me.btnChange_to_run_time.Name = "btnChange_to_run_time"
        Me.btnChange_to_run_time.Size = New System.Drawing.Size(130, 68)
        Me.btnChange_to_run_time.TabIndex = 92
        Me.btnChange_to_run_time.Text = "Byt till körtid"
        '
        'gpbMy_day_heads
        '
        Me.gpbMy_day_heads.BackColor = System.Drawing.Color.Silver
        Me.gpbMy_day_heads.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gpbMy_day_heads.Controls.Add(Me.lblMy_day_head6)
        Me.gpbMy_day_heads.Controls.Add(Me.lblMy_day_head5)
        Me.gpbMy_day_heads.Controls.Add(Me.lblMy_day_head4)
        Me.gpbMy_day_heads.Controls.Add(Me.lblMy_day_head3)
        Me.gpbMy_day_heads.Controls.Add(Me.lblMy_day_head2)
        Me.gpbMy_day_heads.Controls.Add(Me.lblMy_day_head1)
        Me.gpbMy_day_heads.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbMy_day_heads.Location = New System.Drawing.Point(6, 8)
        Me.gpbMy_day_heads.Name = "gpbMy_day_heads"
        Me.gpbMy_day_heads.Size = New System.Drawing.Size(768, 26)
        Me.gpbMy_day_heads.TabIndex = 91
        '
        'lblMy_day_head6
        '
        Me.lblMy_day_head6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_head6.Location = New System.Drawing.Point(651, 0)
        Me.lblMy_day_head6.Name = "lblMy_day_head6"
        Me.lblMy_day_head6.Size = New System.Drawing.Size(100, 22)
        Me.lblMy_day_head6.TabIndex = 7
        Me.lblMy_day_head6.Text = "50"
        Me.lblMy_day_head6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMy_day_head5
        '
        Me.lblMy_day_head5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_head5.Location = New System.Drawing.Point(532, 0)
        Me.lblMy_day_head5.Name = "lblMy_day_head5"
        Me.lblMy_day_head5.Size = New System.Drawing.Size(100, 22)
        Me.lblMy_day_head5.TabIndex = 6
        Me.lblMy_day_head5.Text = "40"
        Me.lblMy_day_head5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMy_day_head4
        '
        Me.lblMy_day_head4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_head4.Location = New System.Drawing.Point(413, 0)
        Me.lblMy_day_head4.Name = "lblMy_day_head4"
        Me.lblMy_day_head4.Size = New System.Drawing.Size(100, 22)
        Me.lblMy_day_head4.TabIndex = 5
        Me.lblMy_day_head4.Text = "30"
        Me.lblMy_day_head4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMy_day_head3
        '
        Me.lblMy_day_head3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_head3.Location = New System.Drawing.Point(292, 0)
        Me.lblMy_day_head3.Name = "lblMy_day_head3"
        Me.lblMy_day_head3.Size = New System.Drawing.Size(100, 22)
        Me.lblMy_day_head3.TabIndex = 4
        Me.lblMy_day_head3.Text = "20"
        Me.lblMy_day_head3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMy_day_head2
        '
        Me.lblMy_day_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_head2.Location = New System.Drawing.Point(172, 1)
        Me.lblMy_day_head2.Name = "lblMy_day_head2"
        Me.lblMy_day_head2.Size = New System.Drawing.Size(100, 22)
        Me.lblMy_day_head2.TabIndex = 3
        Me.lblMy_day_head2.Text = "10"
        Me.lblMy_day_head2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMy_day_head1
        '
        Me.lblMy_day_head1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_head1.Location = New System.Drawing.Point(54, 0)
        Me.lblMy_day_head1.Name = "lblMy_day_head1"
        Me.lblMy_day_head1.Size = New System.Drawing.Size(100, 22)
        Me.lblMy_day_head1.TabIndex = 2
        Me.lblMy_day_head1.Text = "00"
        Me.lblMy_day_head1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlMy_day1
        '
        Me.pnlMy_day1.BackColor = System.Drawing.Color.Silver
        Me.pnlMy_day1.Controls.Add(Me.chxMy_day1_50_6)
        Me.pnlMy_day1.Controls.Add(Me.chxMy_day1_40_5)
        Me.pnlMy_day1.Controls.Add(Me.chxMy_day1_30_4)
        Me.pnlMy_day1.Controls.Add(Me.chxMy_day1_20_3)
        Me.pnlMy_day1.Controls.Add(Me.chxMy_day1_10_2)
        Me.pnlMy_day1.Controls.Add(Me.chxMy_day1_00_1)
        Me.pnlMy_day1.Controls.Add(Me.lblMy_day_time1)
        Me.pnlMy_day1.Controls.Add(Me.pnlMy_day_status1_10)
        Me.pnlMy_day1.Controls.Add(Me.pnlMy_day_status1_50)
        Me.pnlMy_day1.Controls.Add(Me.pnlMy_day_status1_40)
        Me.pnlMy_day1.Controls.Add(Me.pnlMy_day_status1_30)
        Me.pnlMy_day1.Controls.Add(Me.pnlMy_day_status1_20)
        Me.pnlMy_day1.Controls.Add(Me.cycles1)
        Me.pnlMy_day1.Controls.Add(Me.pnlMy_day_status1_00)
        Me.pnlMy_day1.Location = New System.Drawing.Point(6, 38)
        Me.pnlMy_day1.Name = "pnlMy_day1"
        Me.pnlMy_day1.Size = New System.Drawing.Size(768, 60)
        Me.pnlMy_day1.TabIndex = 90
        '
        'chxMy_day1_50_6
        '
        Me.chxMy_day1_50_6.AutoSize = True
        Me.chxMy_day1_50_6.Location = New System.Drawing.Point(695, 3)
        Me.chxMy_day1_50_6.Name = "chxMy_day1_50_6"
        Me.chxMy_day1_50_6.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day1_50_6.TabIndex = 98
        Me.chxMy_day1_50_6.UseVisualStyleBackColor = True
        '
        'chxMy_day1_40_5
        '
        Me.chxMy_day1_40_5.AutoSize = True
        Me.chxMy_day1_40_5.Location = New System.Drawing.Point(576, 3)
        Me.chxMy_day1_40_5.Name = "chxMy_day1_40_5"
        Me.chxMy_day1_40_5.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day1_40_5.TabIndex = 97
        Me.chxMy_day1_40_5.UseVisualStyleBackColor = True
        '
        'chxMy_day1_30_4
        '
        Me.chxMy_day1_30_4.AutoSize = True
        Me.chxMy_day1_30_4.Location = New System.Drawing.Point(456, 3)
        Me.chxMy_day1_30_4.Name = "chxMy_day1_30_4"
        Me.chxMy_day1_30_4.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day1_30_4.TabIndex = 96
        Me.chxMy_day1_30_4.UseVisualStyleBackColor = True
        '
        'chxMy_day1_20_3
        '
        Me.chxMy_day1_20_3.AutoSize = True
        Me.chxMy_day1_20_3.Location = New System.Drawing.Point(335, 3)
        Me.chxMy_day1_20_3.Name = "chxMy_day1_20_3"
        Me.chxMy_day1_20_3.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day1_20_3.TabIndex = 95
        Me.chxMy_day1_20_3.UseVisualStyleBackColor = True
        '
        'chxMy_day1_10_2
        '
        Me.chxMy_day1_10_2.AutoSize = True
        Me.chxMy_day1_10_2.Location = New System.Drawing.Point(214, 3)
        Me.chxMy_day1_10_2.Name = "chxMy_day1_10_2"
        Me.chxMy_day1_10_2.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day1_10_2.TabIndex = 94
        Me.chxMy_day1_10_2.UseVisualStyleBackColor = True
        '
        'chxMy_day1_00_1
        '
        Me.chxMy_day1_00_1.AutoSize = True
        Me.chxMy_day1_00_1.Location = New System.Drawing.Point(98, 3)
        Me.chxMy_day1_00_1.Name = "chxMy_day1_00_1"
        Me.chxMy_day1_00_1.Size = New System.Drawing.Size(15, 14)
        Me.chxMy_day1_00_1.TabIndex = 93
        Me.chxMy_day1_00_1.UseVisualStyleBackColor = True
        '
        'lblMy_day_time1
        '
        Me.lblMy_day_time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_time1.Location = New System.Drawing.Point(2, 22)
        Me.lblMy_day_time1.Name = "lblMy_day_time1"
        Me.lblMy_day_time1.Size = New System.Drawing.Size(42, 28)
        Me.lblMy_day_time1.TabIndex = 93
        Me.lblMy_day_time1.Text = "07"
        Me.lblMy_day_time1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMy_day_status1_10
        '
        Me.pnlMy_day_status1_10.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status1_10.Controls.Add(Me.lblMy_day1_10_2)
        Me.pnlMy_day_status1_10.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status1_10.Location = New System.Drawing.Point(164, 19)
        Me.pnlMy_day_status1_10.Name = "pnlMy_day_status1_10"
        Me.pnlMy_day_status1_10.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status1_10.TabIndex = 10
        '
        'lblMy_day1_10_2
        '
        Me.lblMy_day1_10_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day1_10_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day1_10_2.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day1_10_2.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day1_10_2.Name = "lblMy_day1_10_2"
        Me.lblMy_day1_10_2.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day1_10_2.TabIndex = 104
        Me.lblMy_day1_10_2.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status1_50
        '
        Me.pnlMy_day_status1_50.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status1_50.Controls.Add(Me.lblMy_day1_50_6)
        Me.pnlMy_day_status1_50.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status1_50.Location = New System.Drawing.Point(644, 19)
        Me.pnlMy_day_status1_50.Name = "pnlMy_day_status1_50"
        Me.pnlMy_day_status1_50.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status1_50.TabIndex = 14
        '
        'lblMy_day1_50_6
        '
        Me.lblMy_day1_50_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day1_50_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day1_50_6.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day1_50_6.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day1_50_6.Name = "lblMy_day1_50_6"
        Me.lblMy_day1_50_6.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day1_50_6.TabIndex = 104
        Me.lblMy_day1_50_6.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status1_40
        '
        Me.pnlMy_day_status1_40.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status1_40.Controls.Add(Me.lblMy_day1_40_5)
        Me.pnlMy_day_status1_40.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status1_40.Location = New System.Drawing.Point(524, 19)
        Me.pnlMy_day_status1_40.Name = "pnlMy_day_status1_40"
        Me.pnlMy_day_status1_40.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status1_40.TabIndex = 13
        '
        'lblMy_day1_40_5
        '
        Me.lblMy_day1_40_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day1_40_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day1_40_5.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day1_40_5.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day1_40_5.Name = "lblMy_day1_40_5"
        Me.lblMy_day1_40_5.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day1_40_5.TabIndex = 104
        Me.lblMy_day1_40_5.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status1_30
        '
        Me.pnlMy_day_status1_30.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status1_30.Controls.Add(Me.lblMy_day1_30_4)
        Me.pnlMy_day_status1_30.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status1_30.Location = New System.Drawing.Point(404, 19)
        Me.pnlMy_day_status1_30.Name = "pnlMy_day_status1_30"
        Me.pnlMy_day_status1_30.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status1_30.TabIndex = 12
        '
        'lblMy_day1_30_4
        '
        Me.lblMy_day1_30_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day1_30_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day1_30_4.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day1_30_4.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day1_30_4.Name = "lblMy_day1_30_4"
        Me.lblMy_day1_30_4.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day1_30_4.TabIndex = 104
        Me.lblMy_day1_30_4.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'pnlMy_day_status1_20
        '
        Me.pnlMy_day_status1_20.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status1_20.Controls.Add(Me.lblMy_day1_20_3)
        Me.pnlMy_day_status1_20.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status1_20.Location = New System.Drawing.Point(284, 19)
        Me.pnlMy_day_status1_20.Name = "pnlMy_day_status1_20"
        Me.pnlMy_day_status1_20.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status1_20.TabIndex = 11
        '
        'lblMy_day1_20_3
        '
        Me.lblMy_day1_20_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day1_20_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day1_20_3.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day1_20_3.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day1_20_3.Name = "lblMy_day1_20_3"
        Me.lblMy_day1_20_3.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day1_20_3.TabIndex = 104
        Me.lblMy_day1_20_3.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'cycles1
        '
        Me.cycles1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cycles1.Location = New System.Drawing.Point(1205, 5)
        Me.cycles1.Name = "cycles1"
        Me.cycles1.Size = New System.Drawing.Size(140, 35)
        Me.cycles1.TabIndex = 7
        Me.cycles1.Text = "7823"
        '
        'pnlMy_day_status1_00
        '
        Me.pnlMy_day_status1_00.BackColor = System.Drawing.Color.Red
        Me.pnlMy_day_status1_00.Controls.Add(Me.lblMy_day1_00_1)
        Me.pnlMy_day_status1_00.ForeColor = System.Drawing.Color.Firebrick
        Me.pnlMy_day_status1_00.Location = New System.Drawing.Point(44, 19)
        Me.pnlMy_day_status1_00.Name = "pnlMy_day_status1_00"
        Me.pnlMy_day_status1_00.Size = New System.Drawing.Size(120, 35)
        Me.pnlMy_day_status1_00.TabIndex = 9
        '
        'lblMy_day1_00_1
        '
        Me.lblMy_day1_00_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMy_day1_00_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day1_00_1.ForeColor = System.Drawing.Color.Black
        Me.lblMy_day1_00_1.Location = New System.Drawing.Point(3, 3)
        Me.lblMy_day1_00_1.Name = "lblMy_day1_00_1"
        Me.lblMy_day1_00_1.Size = New System.Drawing.Size(114, 29)
        Me.lblMy_day1_00_1.TabIndex = 103
        Me.lblMy_day1_00_1.Text = "Kort stopp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kort stopp"
        '
        'gpbMy_day_head
        '
        Me.gpbMy_day_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbMy_day_head.Controls.Add(Me.picMy_day)
        Me.gpbMy_day_head.Controls.Add(Me.lblMy_day_head)
        Me.gpbMy_day_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbMy_day_head.Name = "gpbMy_day_head"
        Me.gpbMy_day_head.Size = New System.Drawing.Size(991, 40)
        Me.gpbMy_day_head.TabIndex = 69
        Me.gpbMy_day_head.TabStop = False
        '
        'picMy_day
        '
        Me.picMy_day.Image = CType(resources.GetObject("picMy_day.Image"), System.Drawing.Image)
        Me.picMy_day.Location = New System.Drawing.Point(8, 12)
        Me.picMy_day.Name = "picMy_day"
        Me.picMy_day.Size = New System.Drawing.Size(30, 28)
        Me.picMy_day.TabIndex = 1
        Me.picMy_day.TabStop = False
        '
        'lblMy_day_head
        '
        Me.lblMy_day_head.AutoSize = True
        Me.lblMy_day_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMy_day_head.Location = New System.Drawing.Point(34, 12)
        Me.lblMy_day_head.Name = "lblMy_day_head"
        Me.lblMy_day_head.Size = New System.Drawing.Size(85, 24)
        Me.lblMy_day_head.TabIndex = 0
        Me.lblMy_day_head.Text = "Min dag"
        '
        'tabpStopreason
        '
        Me.tabpStopreason.Controls.Add(Me.lblStop_reason_lst_head)
        Me.tabpStopreason.Controls.Add(Me.btnStop_reasonsave)
        Me.tabpStopreason.Controls.Add(Me.btnStop_reason_cancel)
        Me.tabpStopreason.Controls.Add(Me.btnStop_reason_down)
        Me.tabpStopreason.Controls.Add(Me.btnStop_reason_up)
        Me.tabpStopreason.Controls.Add(Me.lstStop_reason)
        Me.tabpStopreason.Controls.Add(Me.gpbStop_reason_head)
        Me.tabpStopreason.Location = New System.Drawing.Point(4, 22)
        Me.tabpStopreason.Name = "tabpStopreason"
        Me.tabpStopreason.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStopreason.Size = New System.Drawing.Size(1003, 661)
        Me.tabpStopreason.TabIndex = 1
        Me.tabpStopreason.Text = "Stopreason"
        Me.tabpStopreason.UseVisualStyleBackColor = True
        '
        'lblStop_reason_lst_head
        '
        Me.lblStop_reason_lst_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_lst_head.Location = New System.Drawing.Point(1, 57)
        Me.lblStop_reason_lst_head.Name = "lblStop_reason_lst_head"
        Me.lblStop_reason_lst_head.Size = New System.Drawing.Size(416, 32)
        Me.lblStop_reason_lst_head.TabIndex = 136
        Me.lblStop_reason_lst_head.Text = "Välj stopporsak"
        '
        'btnStop_reasonsave
        '
        Me.btnStop_reasonsave.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop_reasonsave.Location = New System.Drawing.Point(844, 393)
        Me.btnStop_reasonsave.Name = "btnStop_reasonsave"
        Me.btnStop_reasonsave.Size = New System.Drawing.Size(149, 79)
        Me.btnStop_reasonsave.TabIndex = 135
        Me.btnStop_reasonsave.Text = "Byt till stopptid"
        '
        'btnStop_reason_cancel
        '
        Me.btnStop_reason_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop_reason_cancel.Location = New System.Drawing.Point(844, 575)
        Me.btnStop_reason_cancel.Name = "btnStop_reason_cancel"
        Me.btnStop_reason_cancel.Size = New System.Drawing.Size(149, 79)
        Me.btnStop_reason_cancel.TabIndex = 134
        Me.btnStop_reason_cancel.Text = "Avbryt"
        '
        'btnStop_reason_down
        '
        Me.btnStop_reason_down.Enabled = False
        Me.btnStop_reason_down.Image = CType(resources.GetObject("btnStop_reason_down.Image"), System.Drawing.Image)
        Me.btnStop_reason_down.Location = New System.Drawing.Point(447, 606)
        Me.btnStop_reason_down.Name = "btnStop_reason_down"
        Me.btnStop_reason_down.Size = New System.Drawing.Size(96, 48)
        Me.btnStop_reason_down.TabIndex = 71
        '
        'btnStop_reason_up
        '
        Me.btnStop_reason_up.Image = CType(resources.GetObject("btnStop_reason_up.Image"), System.Drawing.Image)
        Me.btnStop_reason_up.Location = New System.Drawing.Point(447, 104)
        Me.btnStop_reason_up.Name = "btnStop_reason_up"
        Me.btnStop_reason_up.Size = New System.Drawing.Size(96, 48)
        Me.btnStop_reason_up.TabIndex = 70
        '
        'lstStop_reason
        '
        Me.lstStop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstStop_reason.ItemHeight = 42
        Me.lstStop_reason.Location = New System.Drawing.Point(6, 104)
        Me.lstStop_reason.Name = "lstStop_reason"
        Me.lstStop_reason.Size = New System.Drawing.Size(537, 550)
        Me.lstStop_reason.TabIndex = 69
        '
        'gpbStop_reason_head
        '
        Me.gpbStop_reason_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbStop_reason_head.Controls.Add(Me.picStop_reason)
        Me.gpbStop_reason_head.Controls.Add(Me.lblStop_reason_head)
        Me.gpbStop_reason_head.Location = New System.Drawing.Point(3, 3)
        Me.gpbStop_reason_head.Name = "gpbStop_reason_head"
        Me.gpbStop_reason_head.Size = New System.Drawing.Size(991, 40)
        Me.gpbStop_reason_head.TabIndex = 68
        Me.gpbStop_reason_head.TabStop = False
        '
        'picStop_reason
        '
        Me.picStop_reason.Image = CType(resources.GetObject("picStop_reason.Image"), System.Drawing.Image)
        Me.picStop_reason.Location = New System.Drawing.Point(8, 12)
        Me.picStop_reason.Name = "picStop_reason"
        Me.picStop_reason.Size = New System.Drawing.Size(30, 28)
        Me.picStop_reason.TabIndex = 1
        Me.picStop_reason.TabStop = False
        '
        'lblStop_reason_head
        '
        Me.lblStop_reason_head.AutoSize = True
        Me.lblStop_reason_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_head.Location = New System.Drawing.Point(34, 12)
        Me.lblStop_reason_head.Name = "lblStop_reason_head"
        Me.lblStop_reason_head.Size = New System.Drawing.Size(114, 24)
        Me.lblStop_reason_head.TabIndex = 0
        Me.lblStop_reason_head.Text = "Stopporsak"
        '
        'tabpStop_reason_group
        '
        Me.tabpStop_reason_group.Controls.Add(Me.btnStop_reason_group_cancel)
        Me.tabpStop_reason_group.Controls.Add(Me.btnStop_reason_group_choose)
        Me.tabpStop_reason_group.Controls.Add(Me.btnStop_reason_group_down)
        Me.tabpStop_reason_group.Controls.Add(Me.btnStop_reason_group_up)
        Me.tabpStop_reason_group.Controls.Add(Me.lstStop_reason_group)
        Me.tabpStop_reason_group.Controls.Add(Me.lblStopreason_group_lst_head)
        Me.tabpStop_reason_group.Controls.Add(Me.gpbStop_reason_group_head)
        Me.tabpStop_reason_group.Location = New System.Drawing.Point(4, 22)
        Me.tabpStop_reason_group.Name = "tabpStop_reason_group"
        Me.tabpStop_reason_group.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpStop_reason_group.Size = New System.Drawing.Size(1003, 661)
        Me.tabpStop_reason_group.TabIndex = 2
        Me.tabpStop_reason_group.Text = "Stopreason group"
        Me.tabpStop_reason_group.UseVisualStyleBackColor = True
        '
        'btnStop_reason_group_cancel
        '
        Me.btnStop_reason_group_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop_reason_group_cancel.Location = New System.Drawing.Point(851, 576)
        Me.btnStop_reason_group_cancel.Name = "btnStop_reason_group_cancel"
        Me.btnStop_reason_group_cancel.Size = New System.Drawing.Size(149, 79)
        Me.btnStop_reason_group_cancel.TabIndex = 137
        Me.btnStop_reason_group_cancel.Text = "Avbryt"
        '
        'btnStop_reason_group_choose
        '
        Me.btnStop_reason_group_choose.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop_reason_group_choose.Location = New System.Drawing.Point(851, 369)
        Me.btnStop_reason_group_choose.Name = "btnStop_reason_group_choose"
        Me.btnStop_reason_group_choose.Size = New System.Drawing.Size(149, 79)
        Me.btnStop_reason_group_choose.TabIndex = 136
        Me.btnStop_reason_group_choose.Text = "Välj"
        '
        'btnStop_reason_group_down
        '
        Me.btnStop_reason_group_down.Enabled = False
        Me.btnStop_reason_group_down.Image = CType(resources.GetObject("btnStop_reason_group_down.Image"), System.Drawing.Image)
        Me.btnStop_reason_group_down.Location = New System.Drawing.Point(444, 606)
        Me.btnStop_reason_group_down.Name = "btnStop_reason_group_down"
        Me.btnStop_reason_group_down.Size = New System.Drawing.Size(96, 48)
        Me.btnStop_reason_group_down.TabIndex = 78
        '
        'btnStop_reason_group_up
        '
        Me.btnStop_reason_group_up.Image = CType(resources.GetObject("btnStop_reason_group_up.Image"), System.Drawing.Image)
        Me.btnStop_reason_group_up.Location = New System.Drawing.Point(444, 104)
        Me.btnStop_reason_group_up.Name = "btnStop_reason_group_up"
        Me.btnStop_reason_group_up.Size = New System.Drawing.Size(96, 48)
        Me.btnStop_reason_group_up.TabIndex = 77
        '
        'lstStop_reason_group
        '
        Me.lstStop_reason_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstStop_reason_group.ItemHeight = 42
        Me.lstStop_reason_group.Location = New System.Drawing.Point(3, 104)
        Me.lstStop_reason_group.Name = "lstStop_reason_group"
        Me.lstStop_reason_group.Size = New System.Drawing.Size(537, 550)
        Me.lstStop_reason_group.TabIndex = 76
        '
        'lblStopreason_group_lst_head
        '
        Me.lblStopreason_group_lst_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopreason_group_lst_head.Location = New System.Drawing.Point(-2, 58)
        Me.lblStopreason_group_lst_head.Name = "lblStopreason_group_lst_head"
        Me.lblStopreason_group_lst_head.Size = New System.Drawing.Size(416, 32)
        Me.lblStopreason_group_lst_head.TabIndex = 75
        Me.lblStopreason_group_lst_head.Text = "Välj stopporsaksgrupp"
        '
        'gpbStop_reason_group_head
        '
        Me.gpbStop_reason_group_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbStop_reason_group_head.Controls.Add(Me.picStop_reason_group)
        Me.gpbStop_reason_group_head.Controls.Add(Me.lblStop_reason_group_head)
        Me.gpbStop_reason_group_head.Location = New System.Drawing.Point(3, 3)
        Me.gpbStop_reason_group_head.Name = "gpbStop_reason_group_head"
        Me.gpbStop_reason_group_head.Size = New System.Drawing.Size(991, 40)
        Me.gpbStop_reason_group_head.TabIndex = 69
        Me.gpbStop_reason_group_head.TabStop = False
        '
        'picStop_reason_group
        '
        Me.picStop_reason_group.Image = CType(resources.GetObject("picStop_reason_group.Image"), System.Drawing.Image)
        Me.picStop_reason_group.Location = New System.Drawing.Point(8, 12)
        Me.picStop_reason_group.Name = "picStop_reason_group"
        Me.picStop_reason_group.Size = New System.Drawing.Size(30, 28)
        Me.picStop_reason_group.TabIndex = 1
        Me.picStop_reason_group.TabStop = False
        '
        'lblStop_reason_group_head
        '
        Me.lblStop_reason_group_head.AutoSize = True
        Me.lblStop_reason_group_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStop_reason_group_head.Location = New System.Drawing.Point(34, 12)
        Me.lblStop_reason_group_head.Name = "lblStop_reason_group_head"
        Me.lblStop_reason_group_head.Size = New System.Drawing.Size(198, 24)
        Me.lblStop_reason_group_head.TabIndex = 0
        Me.lblStop_reason_group_head.Text = "Stopporsaksgrupper"
        '
        'picTop
        '
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1017, 35)
        Me.picTop.TabIndex = 74
        Me.picTop.TabStop = False
        '
        'frmMy_day
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 701)
        Me.Controls.Add(Me.tabMy_day)
        Me.Controls.Add(Me.picTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMy_day"
        Me.Text = "Min dag"
        Me.tabMy_day.ResumeLayout(False)
        Me.tabpMy_day.ResumeLayout(False)
        Me.gpbMy_day.ResumeLayout(False)
        Me.pnlMy_day9.ResumeLayout(False)
        Me.pnlMy_day9.PerformLayout()
        Me.pnlMy_day_status9_10.ResumeLayout(False)
        Me.pnlMy_day_status9_50.ResumeLayout(False)
        Me.pnlMy_day_status9_40.ResumeLayout(False)
        Me.pnlMy_day_status9_30.ResumeLayout(False)
        Me.pnlMy_day_status9_20.ResumeLayout(False)
        Me.pnlMy_day_status9_00.ResumeLayout(False)
        Me.pnlMy_day8.ResumeLayout(False)
        Me.pnlMy_day8.PerformLayout()
        Me.pnlMy_day_status8_10.ResumeLayout(False)
        Me.pnlMy_day_status8_50.ResumeLayout(False)
        Me.pnlMy_day_status8_40.ResumeLayout(False)
        Me.pnlMy_day_status8_30.ResumeLayout(False)
        Me.pnlMy_day_status8_20.ResumeLayout(False)
        Me.pnlMy_day_status8_00.ResumeLayout(False)
        Me.pnlMy_day7.ResumeLayout(False)
        Me.pnlMy_day7.PerformLayout()
        Me.pnlMy_day_status7_10.ResumeLayout(False)
        Me.pnlMy_day_status7_50.ResumeLayout(False)
        Me.pnlMy_day_status7_40.ResumeLayout(False)
        Me.pnlMy_day_status7_30.ResumeLayout(False)
        Me.pnlMy_day_status7_20.ResumeLayout(False)
        Me.pnlMy_day_status7_00.ResumeLayout(False)
        Me.pnlMy_day6.ResumeLayout(False)
        Me.pnlMy_day6.PerformLayout()
        Me.pnlMy_day_status6_10.ResumeLayout(False)
        Me.pnlMy_day_status6_50.ResumeLayout(False)
        Me.pnlMy_day_status6_40.ResumeLayout(False)
        Me.pnlMy_day_status6_30.ResumeLayout(False)
        Me.pnlMy_day_status6_20.ResumeLayout(False)
        Me.pnlMy_day_status6_00.ResumeLayout(False)
        Me.pnlMy_day5.ResumeLayout(False)
        Me.pnlMy_day5.PerformLayout()
        Me.pnlMy_day_status5_10.ResumeLayout(False)
        Me.pnlMy_day_status5_50.ResumeLayout(False)
        Me.pnlMy_day_status5_40.ResumeLayout(False)
        Me.pnlMy_day_status5_30.ResumeLayout(False)
        Me.pnlMy_day_status5_20.ResumeLayout(False)
        Me.pnlMy_day_status5_00.ResumeLayout(False)
        Me.pnlMy_day4.ResumeLayout(False)
        Me.pnlMy_day4.PerformLayout()
        Me.pnlMy_day_status4_10.ResumeLayout(False)
        Me.pnlMy_day_status4_50.ResumeLayout(False)
        Me.pnlMy_day_status4_40.ResumeLayout(False)
        Me.pnlMy_day_status4_30.ResumeLayout(False)
        Me.pnlMy_day_status4_20.ResumeLayout(False)
        Me.pnlMy_day_status4_00.ResumeLayout(False)
        Me.pnlMy_day3.ResumeLayout(False)
        Me.pnlMy_day3.PerformLayout()
        Me.pnlMy_day_status3_10.ResumeLayout(False)
        Me.pnlMy_day_status3_50.ResumeLayout(False)
        Me.pnlMy_day_status3_40.ResumeLayout(False)
        Me.pnlMy_day_status3_30.ResumeLayout(False)
        Me.pnlMy_day_status3_20.ResumeLayout(False)
        Me.pnlMy_day_status3_00.ResumeLayout(False)
        Me.pnlMy_day2.ResumeLayout(False)
        Me.pnlMy_day2.PerformLayout()
        Me.pnlMy_day_status2_10.ResumeLayout(False)
        Me.pnlMy_day_status2_50.ResumeLayout(False)
        Me.pnlMy_day_status2_40.ResumeLayout(False)
        Me.pnlMy_day_status2_30.ResumeLayout(False)
        Me.pnlMy_day_status2_20.ResumeLayout(False)
        Me.pnlMy_day_status2_00.ResumeLayout(False)
        Me.gpbMy_day_heads.ResumeLayout(False)
        Me.pnlMy_day1.ResumeLayout(False)
        Me.pnlMy_day1.PerformLayout()
        Me.pnlMy_day_status1_10.ResumeLayout(False)
        Me.pnlMy_day_status1_50.ResumeLayout(False)
        Me.pnlMy_day_status1_40.ResumeLayout(False)
        Me.pnlMy_day_status1_30.ResumeLayout(False)
        Me.pnlMy_day_status1_20.ResumeLayout(False)
        Me.pnlMy_day_status1_00.ResumeLayout(False)
        Me.gpbMy_day_head.ResumeLayout(False)
        Me.gpbMy_day_head.PerformLayout()
        CType(Me.picMy_day, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStopreason.ResumeLayout(False)
        Me.gpbStop_reason_head.ResumeLayout(False)
        Me.gpbStop_reason_head.PerformLayout()
        CType(Me.picStop_reason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStop_reason_group.ResumeLayout(False)
        Me.gpbStop_reason_group_head.ResumeLayout(False)
        Me.gpbStop_reason_group_head.PerformLayout()
        CType(Me.picStop_reason_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
