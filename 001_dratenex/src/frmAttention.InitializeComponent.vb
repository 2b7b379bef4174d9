Partial Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the form's controls and components. The slides live on the pages of tabAttention,
    ''' which fills the form; the code places and fills the controls of each page as it shows it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.tmrUpdate_slide = New System.Windows.Forms.Timer(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.tmrCheck_new_file = New System.Windows.Forms.Timer(Me.components)
        Me.tabpWebpage1 = New System.Windows.Forms.TabPage()
        Me.wbrPage1 = New System.Windows.Forms.WebBrowser()
        Me.tabpWebpage2 = New System.Windows.Forms.TabPage()
        Me.wbrPage2 = New System.Windows.Forms.WebBrowser()
        Me.gpbAttention = New System.Windows.Forms.GroupBox()
        Me.lblText_heading = New System.Windows.Forms.Label()
        Me.tabpKPI1 = New System.Windows.Forms.TabPage()
        Me.tabpKPI2 = New System.Windows.Forms.TabPage()
        Me.tabpKPI3 = New System.Windows.Forms.TabPage()
        Me.tabpKPI4 = New System.Windows.Forms.TabPage()
        Me.lblKPI1_heading = New System.Windows.Forms.Label()
        Me.lblKPI2_heading = New System.Windows.Forms.Label()
        Me.lblKPI3_heading = New System.Windows.Forms.Label()
        Me.lblKPI4_heading = New System.Windows.Forms.Label()
        Me.gpbKPI1 = New System.Windows.Forms.GroupBox()
        Me.lblKPI1_text1 = New System.Windows.Forms.Label()
        Me.picKPI1_1 = New System.Windows.Forms.PictureBox()
        Me.lblKPI1_target1 = New System.Windows.Forms.Label()
        Me.gpbKPI2 = New System.Windows.Forms.GroupBox()
        Me.lblKPI2_text1 = New System.Windows.Forms.Label()
        Me.picKPI2_1 = New System.Windows.Forms.PictureBox()
        Me.lblKPI2_target1 = New System.Windows.Forms.Label()
        Me.lblKPI2_text2 = New System.Windows.Forms.Label()
        Me.lblKPI2_target2 = New System.Windows.Forms.Label()
        Me.picKPI2_2 = New System.Windows.Forms.PictureBox()
        Me.gpbKPI2_1 = New System.Windows.Forms.GroupBox()
        Me.gpbKPI2_2 = New System.Windows.Forms.GroupBox()
        Me.gpbKPI1_1 = New System.Windows.Forms.GroupBox()
        Me.gpbKPI3 = New System.Windows.Forms.GroupBox()
        Me.gpbKPI3_1 = New System.Windows.Forms.GroupBox()
        Me.picKPI3_1 = New System.Windows.Forms.PictureBox()
        Me.lblKPI3_target1 = New System.Windows.Forms.Label()
        Me.lblKPI3_text1 = New System.Windows.Forms.Label()
        Me.gpbKPI3_2 = New System.Windows.Forms.GroupBox()
        Me.picKPI3_2 = New System.Windows.Forms.PictureBox()
        Me.lblKPI3_target2 = New System.Windows.Forms.Label()
        Me.lblKPI3_text2 = New System.Windows.Forms.Label()
        Me.gpbKPI3_3 = New System.Windows.Forms.GroupBox()
        Me.picKPI3_3 = New System.Windows.Forms.PictureBox()
        Me.lblKPI3_target3 = New System.Windows.Forms.Label()
        Me.lblKPI3_text3 = New System.Windows.Forms.Label()
        Me.btnNPOverview_counted_stops = New System.Windows.Forms.Button()
        Me.btnNPOverview_best_day_cycles = New System.Windows.Forms.Button()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.btnNPOverview_this_year_qty = New System.Windows.Forms.Button()
        Me.lblNPOverview_produced_today_header = New System.Windows.Forms.Label()
        Me.lblNPOverview_produced_yesterday_header = New System.Windows.Forms.Label()
        Me.lblNPOverview_best_day_produced_header = New System.Windows.Forms.Label()
        Me.lblNPOverview_this_year_produced_header = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.lcNPOverview = New DevExpress.XtraLayout.LayoutControl()
        Me.lcgNPOverview = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutConverter1 = New DevExpress.XtraLayout.Converter.LayoutConverter(Me.components)
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblNPOverview_produced_qty_header = New System.Windows.Forms.Label()
        Me.lblNPOverview_counted_stops_header = New System.Windows.Forms.Label()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNPOverview_this_year_runtime_header = New System.Windows.Forms.Label()
        Me.lblNPOverview_best_day_runtime_header = New System.Windows.Forms.Label()
        Me.lblNPOverview_runtime_yesterday_runtime_header = New System.Windows.Forms.Label()
        Me.lblNPOverview_runtime_today_runtime_header = New System.Windows.Forms.Label()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnNPOverview_runtime_best_day = New System.Windows.Forms.Button()
        Me.btnNPOverview_runtime_yesterday = New System.Windows.Forms.Button()
        Me.btnNPOverview_runtime_today = New System.Windows.Forms.Button()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnNPOverview_runtime_this_year = New System.Windows.Forms.Button()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnNPOverview_qty_yesterday = New System.Windows.Forms.Button()
        Me.btnNPOverview_qty_today = New System.Windows.Forms.Button()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tlpAttention_smart_grid_1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAttention_smartgrid_header = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tabpSmart_graph = New System.Windows.Forms.TabPage()
        Me.tlpSmart_graph = New System.Windows.Forms.TableLayoutPanel()
        Me.tabpSmartGraph_2 = New System.Windows.Forms.TabPage()
        Me.tlpSmart_graph_2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tabpSmart_grid_2 = New System.Windows.Forms.TabPage()
        Me.tlpAttention_smart_grid_2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAttention_smartgrid_header_2 = New System.Windows.Forms.Label()
        Me.tabpMixed_smart_slide_1 = New System.Windows.Forms.TabPage()
        Me.tlpMixed_smart_mode_1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tabpMixed_smart_slide_2 = New System.Windows.Forms.TabPage()
        Me.tlpMixed_smart_mode_2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpMachine_1_to_4_machine_0 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_1_4_machine_description_0 = New System.Windows.Forms.Label()
        Me.pbMachine_1_to_4_machine_0 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_0_stat_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_0_stat_value_3 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_0_stat_value_1 = New System.Windows.Forms.Label()
        Me.tmrSign_in = New System.Windows.Forms.Timer(Me.components)
        Me.bgwSign_in = New System.ComponentModel.BackgroundWorker()
        Me.bgwCheck_software_update = New System.ComponentModel.BackgroundWorker()
        Me.tmrCheck_software_update = New System.Windows.Forms.Timer(Me.components)
        Me.lblText = New System.Windows.Forms.Label()
        Me.tabAttention = New System.Windows.Forms.TabControl()
        Me.tmrScreen_update_60_sec = New System.Windows.Forms.Timer(Me.components)
        Me.last_screen_update = New System.Windows.Forms.Label()
        Me.tabpText = New System.Windows.Forms.TabPage()
        Me.gpbKPI4 = New System.Windows.Forms.GroupBox()
        Me.gpbKPI4_4 = New System.Windows.Forms.GroupBox()
        Me.picKPI4_4 = New System.Windows.Forms.PictureBox()
        Me.lblKPI4_target4 = New System.Windows.Forms.Label()
        Me.lblKPI4_text4 = New System.Windows.Forms.Label()
        Me.gpbKPI4_3 = New System.Windows.Forms.GroupBox()
        Me.picKPI4_3 = New System.Windows.Forms.PictureBox()
        Me.lblKPI4_target3 = New System.Windows.Forms.Label()
        Me.lblKPI4_text3 = New System.Windows.Forms.Label()
        Me.gpbKPI4_2 = New System.Windows.Forms.GroupBox()
        Me.picKPI4_2 = New System.Windows.Forms.PictureBox()
        Me.lblKPI4_target2 = New System.Windows.Forms.Label()
        Me.lblKPI4_text2 = New System.Windows.Forms.Label()
        Me.gpbKPI4_1 = New System.Windows.Forms.GroupBox()
        Me.picKPI4_1 = New System.Windows.Forms.PictureBox()
        Me.lblKPI4_target1 = New System.Windows.Forms.Label()
        Me.lblKPI4_text1 = New System.Windows.Forms.Label()
        Me.tabpDataListView = New System.Windows.Forms.TabPage()
        Me.tabpOverview1 = New System.Windows.Forms.TabPage()
        Me.overview1_head_panel = New System.Windows.Forms.Panel()
        Me.Overview1_Panel1 = New System.Windows.Forms.Panel()
        Me.Overview1_machine1 = New System.Windows.Forms.Label()
        Me.lbl_Overview1_Next_Tool = New System.Windows.Forms.Label()
        Me.lbl_Overview1_Cycles_Run = New System.Windows.Forms.Label()
        Me.lbl_Overview1_Planned_Cycles = New System.Windows.Forms.Label()
        Me.lbl_Overview1_Article_Head = New System.Windows.Forms.Label()
        Me.lbl_Overview1_Machine_Head = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun1 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles1 = New System.Windows.Forms.Label()
        Me.Overview1_Article1 = New System.Windows.Forms.Label()
        Me.Overview1_Panel5 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool5 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun5 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles5 = New System.Windows.Forms.Label()
        Me.Overview1_Article5 = New System.Windows.Forms.Label()
        Me.Overview1_machine5 = New System.Windows.Forms.Label()
        Me.Overview1_Panel4 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool4 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun4 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles4 = New System.Windows.Forms.Label()
        Me.Overview1_Article4 = New System.Windows.Forms.Label()
        Me.Overview1_machine4 = New System.Windows.Forms.Label()
        Me.Overview1_Panel3 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool3 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun3 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles3 = New System.Windows.Forms.Label()
        Me.Overview1_Article3 = New System.Windows.Forms.Label()
        Me.Overview1_machine3 = New System.Windows.Forms.Label()
        Me.Overview1_Panel2 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool2 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun2 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles2 = New System.Windows.Forms.Label()
        Me.Overview1_Article2 = New System.Windows.Forms.Label()
        Me.Overview1_machine2 = New System.Windows.Forms.Label()
        Me.Overview1_NextTool1 = New System.Windows.Forms.Label()
        Me.Overview1_Panel9 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool9 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun9 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles9 = New System.Windows.Forms.Label()
        Me.Overview1_Article9 = New System.Windows.Forms.Label()
        Me.Overview1_machine9 = New System.Windows.Forms.Label()
        Me.Overview1_Panel8 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool8 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun8 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles8 = New System.Windows.Forms.Label()
        Me.Overview1_Article8 = New System.Windows.Forms.Label()
        Me.Overview1_machine8 = New System.Windows.Forms.Label()
        Me.Overview1_Panel7 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool7 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun7 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles7 = New System.Windows.Forms.Label()
        Me.Overview1_Article7 = New System.Windows.Forms.Label()
        Me.Overview1_machine7 = New System.Windows.Forms.Label()
        Me.Overview1_Panel6 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool6 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun6 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles6 = New System.Windows.Forms.Label()
        Me.Overview1_Article6 = New System.Windows.Forms.Label()
        Me.Overview1_machine6 = New System.Windows.Forms.Label()
        Me.Overview1_Panel10 = New System.Windows.Forms.Panel()
        Me.Overview1_NextTool10 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun10 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles10 = New System.Windows.Forms.Label()
        Me.Overview1_Article10 = New System.Windows.Forms.Label()
        Me.Overview1_machine10 = New System.Windows.Forms.Label()
        Me.Overview1_pgb10 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb9 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb8 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb7 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb6 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb5 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb4 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb3 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb2 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_pgb1 = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl = New System.Windows.Forms.Label()
        Me.dgvDataListView = New System.Windows.Forms.DataGridView()
        Me.Overview1_Panel14 = New System.Windows.Forms.Panel()
        Me.Overview1_pgb14 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_NextTool14 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun14 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles14 = New System.Windows.Forms.Label()
        Me.Overview1_Article14 = New System.Windows.Forms.Label()
        Me.Overview1_machine14 = New System.Windows.Forms.Label()
        Me.Overview1_Panel13 = New System.Windows.Forms.Panel()
        Me.Overview1_pgb13 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_NextTool13 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun13 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles13 = New System.Windows.Forms.Label()
        Me.Overview1_Article13 = New System.Windows.Forms.Label()
        Me.Overview1_machine13 = New System.Windows.Forms.Label()
        Me.Overview1_Panel12 = New System.Windows.Forms.Panel()
        Me.Overview1_pgb12 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_NextTool12 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun12 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles12 = New System.Windows.Forms.Label()
        Me.Overview1_Article12 = New System.Windows.Forms.Label()
        Me.Overview1_machine12 = New System.Windows.Forms.Label()
        Me.Overview1_Panel11 = New System.Windows.Forms.Panel()
        Me.Overview1_pgb11 = New System.Windows.Forms.ProgressBar()
        Me.Overview1_NextTool11 = New System.Windows.Forms.Label()
        Me.Overview1_CyclesRun11 = New System.Windows.Forms.Label()
        Me.Overview1_PlannedCycles11 = New System.Windows.Forms.Label()
        Me.Overview1_Article11 = New System.Windows.Forms.Label()
        Me.Overview1_machine11 = New System.Windows.Forms.Label()
        Me.lbl_Overview1_Next_Setup = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup1 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup10 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup14 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup9 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup13 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup8 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup12 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup7 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup11 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup6 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup5 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup4 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup3 = New System.Windows.Forms.Label()
        Me.Overview1_Next_Setup2 = New System.Windows.Forms.Label()
        Me.lblOverview1Heading = New System.Windows.Forms.Label()
        Me.lbl_Overview1_Margin = New System.Windows.Forms.Label()
        Me.Overview1_Margin1 = New System.Windows.Forms.Label()
        Me.Overview1_Margin10 = New System.Windows.Forms.Label()
        Me.Overview1_Margin14 = New System.Windows.Forms.Label()
        Me.Overview1_Margin9 = New System.Windows.Forms.Label()
        Me.Overview1_Margin13 = New System.Windows.Forms.Label()
        Me.Overview1_Margin8 = New System.Windows.Forms.Label()
        Me.Overview1_Margin12 = New System.Windows.Forms.Label()
        Me.Overview1_Margin7 = New System.Windows.Forms.Label()
        Me.Overview1_Margin11 = New System.Windows.Forms.Label()
        Me.Overview1_Margin6 = New System.Windows.Forms.Label()
        Me.Overview1_Margin5 = New System.Windows.Forms.Label()
        Me.Overview1_Margin4 = New System.Windows.Forms.Label()
        Me.Overview1_Margin3 = New System.Windows.Forms.Label()
        Me.Overview1_Margin2 = New System.Windows.Forms.Label()
        Me.tabpDynamic1 = New System.Windows.Forms.TabPage()
        Me.tabpDynamic2 = New System.Windows.Forms.TabPage()
        Me.pbDynamic1 = New System.Windows.Forms.PictureBox()
        Me.pbDynamic2 = New System.Windows.Forms.PictureBox()
        Me.tmrShow_tooltip = New System.Windows.Forms.Timer(Me.components)
        Me.ttDynamic_tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabpSetup_report = New System.Windows.Forms.TabPage()
        Me.lblSetup_report_header = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_10 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_10 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_10 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_10 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_10 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_10 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_10 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_14 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_14 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_14 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_14 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_14 = New System.Windows.Forms.Label()
        Me.lblSetup_report_run_cycles_14 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_14 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_14 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_14 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_9 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_9 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_9 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_9 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_9 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_9 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_9 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_13 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_13 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_13 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_13 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_13 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_13 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_13 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_8 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_8 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_8 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_8 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_8 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_8 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_8 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_12 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_12 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_12 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_12 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_12 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_12 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_12 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_7 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_7 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_7 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_7 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_7 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_7 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_7 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_11 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_11 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_11 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_11 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_11 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_11 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_11 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_6 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_6 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_6 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_6 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_6 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_6 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_6 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_5 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_5 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_5 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_5 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_5 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_5 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_5 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_4 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_4 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_4 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_4 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_4 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_4 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_4 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_3 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_3 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_3 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_3 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_3 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_3 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_3 = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_2 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_2 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_2 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_2 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_2 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_2 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_2 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_2 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_2 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_header_margin = New System.Windows.Forms.Label()
        Me.lblSetup_report_header_next_setup = New System.Windows.Forms.Label()
        Me.lblSetup_report_header_next_part = New System.Windows.Forms.Label()
        Me.lblSetup_report_header_calc_finished = New System.Windows.Forms.Label()
        Me.lblSetup_report_header_next_order_planned_start = New System.Windows.Forms.Label()
        Me.lblSetup_report_header_part_no = New System.Windows.Forms.Label()
        Me.lblSetup_report_header_machine = New System.Windows.Forms.Label()
        Me.pnlCYRIBEX_setup_report_panel_1 = New System.Windows.Forms.Panel()
        Me.lblSetup_report_margin_1 = New System.Windows.Forms.Label()
        Me.lblSetup_report_next_setup_1 = New System.Windows.Forms.Label()
        Me.pgbsetup_report_1 = New System.Windows.Forms.ProgressBar()
        Me.lblSetup_report_next_part_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_calc_finished_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_next_orderstart_1 = New System.Windows.Forms.Label()
        Me.lblSetup_report_part_no_1 = New System.Windows.Forms.Label()
        Me.lblSetup_report_machine_1 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_10 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_14 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_9 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_13 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_8 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_12 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_7 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_11 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_6 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_5 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_4 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_3 = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_2 = New System.Windows.Forms.Label()
        Me.lblSetup_report_header_qty = New System.Windows.Forms.Label()
        Me.lblSetup_report_qty_1 = New System.Windows.Forms.Label()
        Me.tabSetup_report_v2 = New System.Windows.Forms.TabPage()
        Me.lblHeader_setup_report_v2 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_10 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_10 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_10 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_14 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_14 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_14 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_14 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_14 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_14 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_14 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_14 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_9 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_9 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_9 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_13 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_13 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_13 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_8 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_8 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_8 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_12 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_12 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_12 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_7 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_7 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_7 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_11 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_11 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_11 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_6 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_6 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_6 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_5 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_5 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_5 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_4 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_4 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_4 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_3 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_3 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_3 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_2 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_2 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_2 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_2 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_2 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_2 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_2 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_2 = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_header2 = New System.Windows.Forms.Panel()
        Me.lbl_header_setup_report_v2_qty = New System.Windows.Forms.Label()
        Me.lbl_header_setup_report_v2_margin = New System.Windows.Forms.Label()
        Me.lbl_header_setup_report_v2_next_part = New System.Windows.Forms.Label()
        Me.lbl_header_setup_report_v2_calc_ready = New System.Windows.Forms.Label()
        Me.lbl_header_setup_report_v2_part = New System.Windows.Forms.Label()
        Me.lbl_header_setup_report_v2_machine = New System.Windows.Forms.Label()
        Me.pnlSetup_report_v2_1 = New System.Windows.Forms.Panel()
        Me.lbl_setup_report_v2_qty_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_rem_hours_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_calc_ready_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_progress_1 = New System.Windows.Forms.ProgressBar()
        Me.lbl_setup_report_v2_next_part_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_part_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_machine_1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_10 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_14 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_9 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_13 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_8 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_12 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_7 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_11 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_6 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_5 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_4 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_3 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_setup_report_v2_margin_1 = New System.Windows.Forms.Label()
        Me.tabpWelcome = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pbStartup_logo = New System.Windows.Forms.PictureBox()
        Me.gbpStartup = New System.Windows.Forms.GroupBox()
        Me.tmrGarbage_collector = New System.Windows.Forms.Timer(Me.components)
        Me.bgwGarbage_collector = New System.ComponentModel.BackgroundWorker()
        Me.bgwSlide_change = New System.ComponentModel.BackgroundWorker()
        Me.tabpRunning_24hours = New System.Windows.Forms.TabPage()
        Me.chRunning_24hours = New dotnetCHARTING.WinForms.Chart()
        Me.tabpGT_tabular_diagram = New System.Windows.Forms.TabPage()
        Me.tabpGT_machine_5_and_6 = New System.Windows.Forms.TabPage()
        Me.gpbMachine_5 = New System.Windows.Forms.GroupBox()
        Me.gpbMachine_5_status = New System.Windows.Forms.GroupBox()
        Me.pbMachine_5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblGT56_Calc_stat_value_3_machine_5 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblGT56_Calc_stat_value_2_machine_5 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lblGT56_Calc_stat_value_1_machine_5 = New System.Windows.Forms.Label()
        Me.chart_running_24_hours_machine_5 = New dotnetCHARTING.WinForms.Chart()
        Me.tabpGT_machine_7_8_9 = New System.Windows.Forms.TabPage()
        Me.tlpGT_machine_5_and_6 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_5_description = New System.Windows.Forms.Label()
        Me.tlpGT_machine_5_and_6_upper = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpGT_machine_5_and_6_info_main = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.chart_running_24_hours_machine_6 = New dotnetCHARTING.WinForms.Chart()
        Me.gpbMachine_6_status = New System.Windows.Forms.GroupBox()
        Me.tlpGT_machine_5_and_6_lower = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_6_description = New System.Windows.Forms.Label()
        Me.pbMachine_6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.lblGT56_Calc_stat_value_2_machine_6 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.lblGT56_Calc_stat_value_1_machine_6 = New System.Windows.Forms.Label()
        Me.tabpGT_machine_1_to_4 = New System.Windows.Forms.TabPage()
        Me.tlpGT_tabular_diagrams = New System.Windows.Forms.TableLayoutPanel()
        Me.chartGT_tabular_diagrams_machine_5 = New dotnetCHARTING.WinForms.Chart()
        Me.chartGT_tabular_diagrams_machine_6 = New dotnetCHARTING.WinForms.Chart()
        Me.chartGT_tabular_diagrams_machines_1_to_4 = New dotnetCHARTING.WinForms.Chart()
        Me.chartGT_tabular_diagrams_machine_7_to_9 = New dotnetCHARTING.WinForms.Chart()
        Me.tlpGT_machine_789_main = New System.Windows.Forms.TableLayoutPanel()
        Me.gbpGT_machine_7_8_9_machine_7 = New System.Windows.Forms.GroupBox()
        Me.gbpGT_machine_7_8_9_machine_8 = New System.Windows.Forms.GroupBox()
        Me.gbpGT_machine_7_8_9_machine_9 = New System.Windows.Forms.GroupBox()
        Me.chart_running_24_hours_machine_789 = New dotnetCHARTING.WinForms.Chart()
        Me.tlpGT_machine_7_8_9_upper = New System.Windows.Forms.TableLayoutPanel()
        Me.lblGT_789_machine_7_description = New System.Windows.Forms.Label()
        Me.pbGT_789_machine_7 = New System.Windows.Forms.PictureBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_789_machine_7_calc_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_789_machine_7_calc_value_1 = New System.Windows.Forms.Label()
        Me.tlpGT_machine_7_8_9_middle = New System.Windows.Forms.TableLayoutPanel()
        Me.lblGT_789_machine_8_description = New System.Windows.Forms.Label()
        Me.pbGT_789_machine_8 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_789_machine_8_calc_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_789_machine_8_calc_value_1 = New System.Windows.Forms.Label()
        Me.tlpGT_machine_7_8_9_lower = New System.Windows.Forms.TableLayoutPanel()
        Me.lblGT_789_machine_9_description = New System.Windows.Forms.Label()
        Me.pbGT_789_machine_9 = New System.Windows.Forms.PictureBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_789_machine_9_calc_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_789_machine_9_calc_value_1 = New System.Windows.Forms.Label()
        Me.tlpGT_machine_1_to_4_main = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpMachine_1_to_4_machine_4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_1_4_machine_description_4 = New System.Windows.Forms.Label()
        Me.pbMachine_1_to_4_machine_4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_4_stat_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_4_stat_value_3 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_4_stat_value_1 = New System.Windows.Forms.Label()
        Me.tlpMachine_1_to_4_machine_3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_1_4_machine_description_3 = New System.Windows.Forms.Label()
        Me.pbMachine_1_to_4_machine_3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_3_stat_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_3_stat_value_3 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_3_stat_value_1 = New System.Windows.Forms.Label()
        Me.tlpMachine_1_to_4_machine_2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_1_4_machine_description_2 = New System.Windows.Forms.Label()
        Me.pbMachine_1_to_4_machine_2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_2_stat_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_2_stat_value_3 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_2_stat_value_1 = New System.Windows.Forms.Label()
        Me.chartRunning24_1_to_4 = New dotnetCHARTING.WinForms.Chart()
        Me.tlpMachine_1_to_4_machine_1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_1_4_machine_description_1 = New System.Windows.Forms.Label()
        Me.pbMachine_1_to_4_machine_1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_1_stat_value_2 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_1_stat_value_3 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.lblMachine_1_to_4_machine_1_stat_value_1 = New System.Windows.Forms.Label()
        Me.tlpDynamic1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpDynamic2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tabpNP_overview = New System.Windows.Forms.TabPage()
        Me.chNPOverview_chart = New dotnetCHARTING.WinForms.Chart()
        Me.pbNPOverview_backdrop = New System.Windows.Forms.PictureBox()
        Me.tabpRunning_24_hours_backdrop = New System.Windows.Forms.TabPage()
        Me.ccRolling_24_hours_qty = New DevExpress.XtraCharts.ChartControl()
        Me.ccRolling_24_hours_small = New DevExpress.XtraCharts.ChartControl()
        Me.tabpSmartgrid = New System.Windows.Forms.TabPage()
        Me.tabAttention.SuspendLayout()
        Me.SuspendLayout()
        Me.tabAttention.Controls.Add(Me.tabpWebpage1)
        Me.tabAttention.Controls.Add(Me.tabpWebpage2)
        Me.tabAttention.Controls.Add(Me.tabpKPI1)
        Me.tabAttention.Controls.Add(Me.tabpKPI2)
        Me.tabAttention.Controls.Add(Me.tabpKPI3)
        Me.tabAttention.Controls.Add(Me.tabpKPI4)
        Me.tabAttention.Controls.Add(Me.tabpSmart_graph)
        Me.tabAttention.Controls.Add(Me.tabpSmartGraph_2)
        Me.tabAttention.Controls.Add(Me.tabpSmart_grid_2)
        Me.tabAttention.Controls.Add(Me.tabpMixed_smart_slide_1)
        Me.tabAttention.Controls.Add(Me.tabpMixed_smart_slide_2)
        Me.tabAttention.Controls.Add(Me.tabpText)
        Me.tabAttention.Controls.Add(Me.tabpDataListView)
        Me.tabAttention.Controls.Add(Me.tabpOverview1)
        Me.tabAttention.Controls.Add(Me.tabpDynamic1)
        Me.tabAttention.Controls.Add(Me.tabpDynamic2)
        Me.tabAttention.Controls.Add(Me.tabpSetup_report)
        Me.tabAttention.Controls.Add(Me.tabSetup_report_v2)
        Me.tabAttention.Controls.Add(Me.tabpWelcome)
        Me.tabAttention.Controls.Add(Me.tabpRunning_24hours)
        Me.tabAttention.Controls.Add(Me.tabpGT_tabular_diagram)
        Me.tabAttention.Controls.Add(Me.tabpGT_machine_5_and_6)
        Me.tabAttention.Controls.Add(Me.tabpGT_machine_7_8_9)
        Me.tabAttention.Controls.Add(Me.tabpGT_machine_1_to_4)
        Me.tabAttention.Controls.Add(Me.tabpNP_overview)
        Me.tabAttention.Controls.Add(Me.tabpRunning_24_hours_backdrop)
        Me.tabAttention.Controls.Add(Me.tabpSmartgrid)
        Me.tabAttention.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAttention.Name = "tabAttention"
        Me.Controls.Add(Me.tabAttention)
        '
        'frmAttention
        '
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.tmrUpdate_slide.Interval = 3600000
        Me.tmrScreen_update_60_sec.Interval = 60000
        Me.tabAttention.SelectedIndex = 0
        Me.last_screen_update.Font = New System.Drawing.Font("Arial", 10!)
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 10!)
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 10!)
        Me.last_screen_update.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.last_screen_update.Size = New System.Drawing.Size(1024, 20)
        Me.last_screen_update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMessage.Location = New System.Drawing.Point(574, 748)
        Me.lblMessage.Size = New System.Drawing.Size(300, 20)
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVersion.Location = New System.Drawing.Point(884, 748)
        Me.lblVersion.Size = New System.Drawing.Size(130, 20)
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'web pages
        '
        Me.tabpWebpage1.Controls.Add(Me.wbrPage1)
        Me.wbrPage1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpWebpage2.Controls.Add(Me.wbrPage2)
        Me.wbrPage2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'tabpText
        '
        Me.tabpText.Controls.Add(Me.gpbAttention)
        Me.gpbAttention.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpText.Controls.Add(Me.lblText_heading)
        Me.lblText_heading.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblText_heading.Size = New System.Drawing.Size(1024, 110)
        Me.lblText_heading.Font = New System.Drawing.Font("Arial", 48!, System.Drawing.FontStyle.Bold)
        Me.lblText_heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbAttention.Controls.Add(Me.lblText)
        Me.lblText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblText.Font = New System.Drawing.Font("Arial", 36!)
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'KPI pages
        '
        Me.tabpKPI1.Controls.Add(Me.gpbKPI1)
        Me.gpbKPI1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpKPI1.Controls.Add(Me.lblKPI1_heading)
        Me.lblKPI1_heading.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblKPI1_heading.Size = New System.Drawing.Size(1024, 90)
        Me.lblKPI1_heading.Font = New System.Drawing.Font("Arial", 40!, System.Drawing.FontStyle.Bold)
        Me.lblKPI1_heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI1.Controls.Add(Me.gpbKPI1_1)
        Me.gpbKPI1_1.Location = New System.Drawing.Point(20, 20)
        Me.gpbKPI1_1.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI1_1.Controls.Add(Me.lblKPI1_text1)
        Me.lblKPI1_text1.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI1_text1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI1_text1.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI1_text1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI1_1.Controls.Add(Me.picKPI1_1)
        Me.picKPI1_1.Location = New System.Drawing.Point(82, 85)
        Me.picKPI1_1.Size = New System.Drawing.Size(256, 256)
        Me.picKPI1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI1_1.Controls.Add(Me.lblKPI1_target1)
        Me.lblKPI1_target1.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI1_target1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI1_target1.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI1_target1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpKPI2.Controls.Add(Me.gpbKPI2)
        Me.gpbKPI2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpKPI2.Controls.Add(Me.lblKPI2_heading)
        Me.lblKPI2_heading.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblKPI2_heading.Size = New System.Drawing.Size(1024, 90)
        Me.lblKPI2_heading.Font = New System.Drawing.Font("Arial", 40!, System.Drawing.FontStyle.Bold)
        Me.lblKPI2_heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI2.Controls.Add(Me.gpbKPI2_1)
        Me.gpbKPI2_1.Location = New System.Drawing.Point(20, 20)
        Me.gpbKPI2_1.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI2_1.Controls.Add(Me.lblKPI2_text1)
        Me.lblKPI2_text1.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI2_text1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI2_text1.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI2_text1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI2_1.Controls.Add(Me.picKPI2_1)
        Me.picKPI2_1.Location = New System.Drawing.Point(82, 85)
        Me.picKPI2_1.Size = New System.Drawing.Size(256, 256)
        Me.picKPI2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI2_1.Controls.Add(Me.lblKPI2_target1)
        Me.lblKPI2_target1.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI2_target1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI2_target1.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI2_target1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI2.Controls.Add(Me.gpbKPI2_2)
        Me.gpbKPI2_2.Location = New System.Drawing.Point(460, 20)
        Me.gpbKPI2_2.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI2_2.Controls.Add(Me.lblKPI2_text2)
        Me.lblKPI2_text2.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI2_text2.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI2_text2.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI2_text2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI2_2.Controls.Add(Me.picKPI2_2)
        Me.picKPI2_2.Location = New System.Drawing.Point(82, 85)
        Me.picKPI2_2.Size = New System.Drawing.Size(256, 256)
        Me.picKPI2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI2_2.Controls.Add(Me.lblKPI2_target2)
        Me.lblKPI2_target2.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI2_target2.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI2_target2.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI2_target2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpKPI3.Controls.Add(Me.gpbKPI3)
        Me.gpbKPI3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpKPI3.Controls.Add(Me.lblKPI3_heading)
        Me.lblKPI3_heading.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblKPI3_heading.Size = New System.Drawing.Size(1024, 90)
        Me.lblKPI3_heading.Font = New System.Drawing.Font("Arial", 40!, System.Drawing.FontStyle.Bold)
        Me.lblKPI3_heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI3.Controls.Add(Me.gpbKPI3_1)
        Me.gpbKPI3_1.Location = New System.Drawing.Point(20, 20)
        Me.gpbKPI3_1.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI3_1.Controls.Add(Me.lblKPI3_text1)
        Me.lblKPI3_text1.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI3_text1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI3_text1.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI3_text1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI3_1.Controls.Add(Me.picKPI3_1)
        Me.picKPI3_1.Location = New System.Drawing.Point(82, 85)
        Me.picKPI3_1.Size = New System.Drawing.Size(256, 256)
        Me.picKPI3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI3_1.Controls.Add(Me.lblKPI3_target1)
        Me.lblKPI3_target1.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI3_target1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI3_target1.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI3_target1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI3.Controls.Add(Me.gpbKPI3_2)
        Me.gpbKPI3_2.Location = New System.Drawing.Point(460, 20)
        Me.gpbKPI3_2.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI3_2.Controls.Add(Me.lblKPI3_text2)
        Me.lblKPI3_text2.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI3_text2.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI3_text2.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI3_text2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI3_2.Controls.Add(Me.picKPI3_2)
        Me.picKPI3_2.Location = New System.Drawing.Point(82, 85)
        Me.picKPI3_2.Size = New System.Drawing.Size(256, 256)
        Me.picKPI3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI3_2.Controls.Add(Me.lblKPI3_target2)
        Me.lblKPI3_target2.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI3_target2.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI3_target2.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI3_target2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI3.Controls.Add(Me.gpbKPI3_3)
        Me.gpbKPI3_3.Location = New System.Drawing.Point(900, 20)
        Me.gpbKPI3_3.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI3_3.Controls.Add(Me.lblKPI3_text3)
        Me.lblKPI3_text3.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI3_text3.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI3_text3.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI3_text3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI3_3.Controls.Add(Me.picKPI3_3)
        Me.picKPI3_3.Location = New System.Drawing.Point(82, 85)
        Me.picKPI3_3.Size = New System.Drawing.Size(256, 256)
        Me.picKPI3_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI3_3.Controls.Add(Me.lblKPI3_target3)
        Me.lblKPI3_target3.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI3_target3.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI3_target3.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI3_target3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpKPI4.Controls.Add(Me.gpbKPI4)
        Me.gpbKPI4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpKPI4.Controls.Add(Me.lblKPI4_heading)
        Me.lblKPI4_heading.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblKPI4_heading.Size = New System.Drawing.Size(1024, 90)
        Me.lblKPI4_heading.Font = New System.Drawing.Font("Arial", 40!, System.Drawing.FontStyle.Bold)
        Me.lblKPI4_heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4.Controls.Add(Me.gpbKPI4_1)
        Me.gpbKPI4_1.Location = New System.Drawing.Point(20, 20)
        Me.gpbKPI4_1.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI4_1.Controls.Add(Me.lblKPI4_text1)
        Me.lblKPI4_text1.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI4_text1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_text1.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI4_text1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4_1.Controls.Add(Me.picKPI4_1)
        Me.picKPI4_1.Location = New System.Drawing.Point(82, 85)
        Me.picKPI4_1.Size = New System.Drawing.Size(256, 256)
        Me.picKPI4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI4_1.Controls.Add(Me.lblKPI4_target1)
        Me.lblKPI4_target1.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI4_target1.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_target1.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI4_target1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4.Controls.Add(Me.gpbKPI4_2)
        Me.gpbKPI4_2.Location = New System.Drawing.Point(460, 20)
        Me.gpbKPI4_2.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI4_2.Controls.Add(Me.lblKPI4_text2)
        Me.lblKPI4_text2.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI4_text2.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_text2.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI4_text2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4_2.Controls.Add(Me.picKPI4_2)
        Me.picKPI4_2.Location = New System.Drawing.Point(82, 85)
        Me.picKPI4_2.Size = New System.Drawing.Size(256, 256)
        Me.picKPI4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI4_2.Controls.Add(Me.lblKPI4_target2)
        Me.lblKPI4_target2.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI4_target2.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_target2.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI4_target2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4.Controls.Add(Me.gpbKPI4_3)
        Me.gpbKPI4_3.Location = New System.Drawing.Point(900, 20)
        Me.gpbKPI4_3.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI4_3.Controls.Add(Me.lblKPI4_text3)
        Me.lblKPI4_text3.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI4_text3.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_text3.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI4_text3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4_3.Controls.Add(Me.picKPI4_3)
        Me.picKPI4_3.Location = New System.Drawing.Point(82, 85)
        Me.picKPI4_3.Size = New System.Drawing.Size(256, 256)
        Me.picKPI4_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI4_3.Controls.Add(Me.lblKPI4_target3)
        Me.lblKPI4_target3.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI4_target3.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_target3.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI4_target3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4.Controls.Add(Me.gpbKPI4_4)
        Me.gpbKPI4_4.Location = New System.Drawing.Point(1340, 20)
        Me.gpbKPI4_4.Size = New System.Drawing.Size(420, 440)
        Me.gpbKPI4_4.Controls.Add(Me.lblKPI4_text4)
        Me.lblKPI4_text4.Location = New System.Drawing.Point(10, 20)
        Me.lblKPI4_text4.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_text4.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblKPI4_text4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.gpbKPI4_4.Controls.Add(Me.picKPI4_4)
        Me.picKPI4_4.Location = New System.Drawing.Point(82, 85)
        Me.picKPI4_4.Size = New System.Drawing.Size(256, 256)
        Me.picKPI4_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.gpbKPI4_4.Controls.Add(Me.lblKPI4_target4)
        Me.lblKPI4_target4.Location = New System.Drawing.Point(10, 350)
        Me.lblKPI4_target4.Size = New System.Drawing.Size(400, 60)
        Me.lblKPI4_target4.Font = New System.Drawing.Font("Arial", 20!)
        Me.lblKPI4_target4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'smart slides
        '
        Me.tabpSmart_graph.Controls.Add(Me.tlpSmart_graph)
        Me.tlpSmart_graph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpSmartGraph_2.Controls.Add(Me.tlpSmart_graph_2)
        Me.tlpSmart_graph_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpSmartgrid.Controls.Add(Me.tlpAttention_smart_grid_1)
        Me.tlpAttention_smart_grid_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAttention_smart_grid_1.ColumnCount = 1
        Me.tlpAttention_smart_grid_1.RowCount = 2
        Me.tlpAttention_smart_grid_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpAttention_smart_grid_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpAttention_smart_grid_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90!))
        Me.tlpAttention_smart_grid_1.Controls.Add(Me.lblAttention_smartgrid_header, 0, 0)
        Me.lblAttention_smartgrid_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAttention_smartgrid_header.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblAttention_smartgrid_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpSmart_grid_2.Controls.Add(Me.tlpAttention_smart_grid_2)
        Me.tlpAttention_smart_grid_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAttention_smart_grid_2.ColumnCount = 1
        Me.tlpAttention_smart_grid_2.RowCount = 2
        Me.tlpAttention_smart_grid_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpAttention_smart_grid_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpAttention_smart_grid_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90!))
        Me.tlpAttention_smart_grid_2.Controls.Add(Me.lblAttention_smartgrid_header_2, 0, 0)
        Me.lblAttention_smartgrid_header_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAttention_smartgrid_header_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblAttention_smartgrid_header_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpMixed_smart_slide_1.Controls.Add(Me.tlpMixed_smart_mode_1)
        Me.tlpMixed_smart_mode_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpMixed_smart_slide_2.Controls.Add(Me.tlpMixed_smart_mode_2)
        Me.tlpMixed_smart_mode_2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'tabpDataListView
        '
        Me.tabpDataListView.Controls.Add(Me.dgvDataListView)
        Me.dgvDataListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpDataListView.Controls.Add(Me.Panel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(1024, 60)
        Me.Panel1.Controls.Add(Me.lbl)
        Me.lbl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabpOverview1
        '
        Me.tabpOverview1.BackColor = System.Drawing.Color.Black
        Me.tabpOverview1.ForeColor = System.Drawing.Color.White
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel14)
        Me.Overview1_Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel14.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_machine14)
        Me.Overview1_machine14.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine14.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine14.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_Article14)
        Me.Overview1_Article14.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article14.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article14.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_PlannedCycles14)
        Me.Overview1_PlannedCycles14.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles14.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles14.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_CyclesRun14)
        Me.Overview1_CyclesRun14.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun14.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun14.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_pgb14)
        Me.Overview1_pgb14.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb14.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_NextTool14)
        Me.Overview1_NextTool14.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool14.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool14.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_Next_Setup14)
        Me.Overview1_Next_Setup14.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup14.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup14.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel14.Controls.Add(Me.Overview1_Margin14)
        Me.Overview1_Margin14.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin14.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin14.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel13)
        Me.Overview1_Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel13.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_machine13)
        Me.Overview1_machine13.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine13.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine13.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_Article13)
        Me.Overview1_Article13.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article13.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article13.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_PlannedCycles13)
        Me.Overview1_PlannedCycles13.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles13.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles13.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_CyclesRun13)
        Me.Overview1_CyclesRun13.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun13.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun13.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_pgb13)
        Me.Overview1_pgb13.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb13.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_NextTool13)
        Me.Overview1_NextTool13.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool13.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool13.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_Next_Setup13)
        Me.Overview1_Next_Setup13.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup13.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup13.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel13.Controls.Add(Me.Overview1_Margin13)
        Me.Overview1_Margin13.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin13.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin13.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel12)
        Me.Overview1_Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel12.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_machine12)
        Me.Overview1_machine12.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine12.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine12.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_Article12)
        Me.Overview1_Article12.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article12.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article12.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_PlannedCycles12)
        Me.Overview1_PlannedCycles12.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles12.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles12.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_CyclesRun12)
        Me.Overview1_CyclesRun12.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun12.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun12.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_pgb12)
        Me.Overview1_pgb12.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb12.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_NextTool12)
        Me.Overview1_NextTool12.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool12.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool12.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_Next_Setup12)
        Me.Overview1_Next_Setup12.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup12.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup12.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel12.Controls.Add(Me.Overview1_Margin12)
        Me.Overview1_Margin12.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin12.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin12.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel11)
        Me.Overview1_Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel11.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_machine11)
        Me.Overview1_machine11.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine11.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine11.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_Article11)
        Me.Overview1_Article11.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article11.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article11.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_PlannedCycles11)
        Me.Overview1_PlannedCycles11.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles11.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles11.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_CyclesRun11)
        Me.Overview1_CyclesRun11.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun11.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun11.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_pgb11)
        Me.Overview1_pgb11.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb11.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_NextTool11)
        Me.Overview1_NextTool11.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool11.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool11.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_Next_Setup11)
        Me.Overview1_Next_Setup11.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup11.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup11.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel11.Controls.Add(Me.Overview1_Margin11)
        Me.Overview1_Margin11.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin11.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin11.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel10)
        Me.Overview1_Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel10.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_machine10)
        Me.Overview1_machine10.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine10.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine10.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_Article10)
        Me.Overview1_Article10.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article10.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article10.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_PlannedCycles10)
        Me.Overview1_PlannedCycles10.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles10.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles10.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_CyclesRun10)
        Me.Overview1_CyclesRun10.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun10.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun10.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_pgb10)
        Me.Overview1_pgb10.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb10.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_NextTool10)
        Me.Overview1_NextTool10.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool10.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool10.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_Next_Setup10)
        Me.Overview1_Next_Setup10.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup10.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup10.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel10.Controls.Add(Me.Overview1_Margin10)
        Me.Overview1_Margin10.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin10.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin10.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel9)
        Me.Overview1_Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel9.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_machine9)
        Me.Overview1_machine9.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine9.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine9.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_Article9)
        Me.Overview1_Article9.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article9.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article9.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_PlannedCycles9)
        Me.Overview1_PlannedCycles9.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles9.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles9.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_CyclesRun9)
        Me.Overview1_CyclesRun9.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun9.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun9.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_pgb9)
        Me.Overview1_pgb9.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb9.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_NextTool9)
        Me.Overview1_NextTool9.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool9.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool9.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_Next_Setup9)
        Me.Overview1_Next_Setup9.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup9.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup9.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel9.Controls.Add(Me.Overview1_Margin9)
        Me.Overview1_Margin9.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin9.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin9.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel8)
        Me.Overview1_Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel8.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_machine8)
        Me.Overview1_machine8.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine8.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine8.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_Article8)
        Me.Overview1_Article8.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article8.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article8.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_PlannedCycles8)
        Me.Overview1_PlannedCycles8.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles8.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles8.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_CyclesRun8)
        Me.Overview1_CyclesRun8.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun8.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun8.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_pgb8)
        Me.Overview1_pgb8.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb8.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_NextTool8)
        Me.Overview1_NextTool8.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool8.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool8.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_Next_Setup8)
        Me.Overview1_Next_Setup8.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup8.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup8.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel8.Controls.Add(Me.Overview1_Margin8)
        Me.Overview1_Margin8.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin8.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin8.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel7)
        Me.Overview1_Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel7.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_machine7)
        Me.Overview1_machine7.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine7.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine7.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_Article7)
        Me.Overview1_Article7.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article7.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article7.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_PlannedCycles7)
        Me.Overview1_PlannedCycles7.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles7.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles7.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_CyclesRun7)
        Me.Overview1_CyclesRun7.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun7.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun7.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_pgb7)
        Me.Overview1_pgb7.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb7.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_NextTool7)
        Me.Overview1_NextTool7.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool7.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool7.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_Next_Setup7)
        Me.Overview1_Next_Setup7.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup7.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup7.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel7.Controls.Add(Me.Overview1_Margin7)
        Me.Overview1_Margin7.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin7.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin7.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel6)
        Me.Overview1_Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel6.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_machine6)
        Me.Overview1_machine6.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine6.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine6.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_Article6)
        Me.Overview1_Article6.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article6.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article6.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_PlannedCycles6)
        Me.Overview1_PlannedCycles6.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles6.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles6.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_CyclesRun6)
        Me.Overview1_CyclesRun6.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun6.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun6.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_pgb6)
        Me.Overview1_pgb6.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb6.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_NextTool6)
        Me.Overview1_NextTool6.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool6.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool6.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_Next_Setup6)
        Me.Overview1_Next_Setup6.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup6.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup6.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel6.Controls.Add(Me.Overview1_Margin6)
        Me.Overview1_Margin6.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin6.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin6.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel5)
        Me.Overview1_Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel5.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_machine5)
        Me.Overview1_machine5.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine5.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine5.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_Article5)
        Me.Overview1_Article5.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article5.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article5.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_PlannedCycles5)
        Me.Overview1_PlannedCycles5.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles5.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles5.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_CyclesRun5)
        Me.Overview1_CyclesRun5.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun5.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun5.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_pgb5)
        Me.Overview1_pgb5.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb5.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_NextTool5)
        Me.Overview1_NextTool5.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool5.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool5.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_Next_Setup5)
        Me.Overview1_Next_Setup5.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup5.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup5.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel5.Controls.Add(Me.Overview1_Margin5)
        Me.Overview1_Margin5.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin5.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin5.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel4)
        Me.Overview1_Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel4.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_machine4)
        Me.Overview1_machine4.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine4.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine4.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_Article4)
        Me.Overview1_Article4.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article4.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article4.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_PlannedCycles4)
        Me.Overview1_PlannedCycles4.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles4.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles4.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_CyclesRun4)
        Me.Overview1_CyclesRun4.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun4.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun4.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_pgb4)
        Me.Overview1_pgb4.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb4.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_NextTool4)
        Me.Overview1_NextTool4.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool4.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool4.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_Next_Setup4)
        Me.Overview1_Next_Setup4.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup4.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup4.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel4.Controls.Add(Me.Overview1_Margin4)
        Me.Overview1_Margin4.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin4.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin4.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel3)
        Me.Overview1_Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel3.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_machine3)
        Me.Overview1_machine3.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine3.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine3.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_Article3)
        Me.Overview1_Article3.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article3.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article3.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_PlannedCycles3)
        Me.Overview1_PlannedCycles3.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles3.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles3.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_CyclesRun3)
        Me.Overview1_CyclesRun3.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun3.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun3.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_pgb3)
        Me.Overview1_pgb3.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb3.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_NextTool3)
        Me.Overview1_NextTool3.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool3.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool3.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_Next_Setup3)
        Me.Overview1_Next_Setup3.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup3.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup3.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel3.Controls.Add(Me.Overview1_Margin3)
        Me.Overview1_Margin3.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin3.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin3.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel2)
        Me.Overview1_Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel2.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_machine2)
        Me.Overview1_machine2.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine2.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine2.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_Article2)
        Me.Overview1_Article2.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article2.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article2.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_PlannedCycles2)
        Me.Overview1_PlannedCycles2.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles2.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles2.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_CyclesRun2)
        Me.Overview1_CyclesRun2.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun2.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun2.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_pgb2)
        Me.Overview1_pgb2.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb2.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_NextTool2)
        Me.Overview1_NextTool2.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool2.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool2.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_Next_Setup2)
        Me.Overview1_Next_Setup2.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup2.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup2.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel2.Controls.Add(Me.Overview1_Margin2)
        Me.Overview1_Margin2.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin2.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin2.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.Overview1_Panel1)
        Me.Overview1_Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Overview1_Panel1.Size = New System.Drawing.Size(1024, 50)
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_machine1)
        Me.Overview1_machine1.Location = New System.Drawing.Point(10, 0)
        Me.Overview1_machine1.Size = New System.Drawing.Size(220, 50)
        Me.Overview1_machine1.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_machine1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_Article1)
        Me.Overview1_Article1.Location = New System.Drawing.Point(240, 0)
        Me.Overview1_Article1.Size = New System.Drawing.Size(330, 50)
        Me.Overview1_Article1.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Article1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_PlannedCycles1)
        Me.Overview1_PlannedCycles1.Location = New System.Drawing.Point(580, 0)
        Me.Overview1_PlannedCycles1.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_PlannedCycles1.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_PlannedCycles1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_CyclesRun1)
        Me.Overview1_CyclesRun1.Location = New System.Drawing.Point(780, 0)
        Me.Overview1_CyclesRun1.Size = New System.Drawing.Size(190, 50)
        Me.Overview1_CyclesRun1.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_CyclesRun1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_pgb1)
        Me.Overview1_pgb1.Location = New System.Drawing.Point(980, 10)
        Me.Overview1_pgb1.Size = New System.Drawing.Size(200, 30)
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_NextTool1)
        Me.Overview1_NextTool1.Location = New System.Drawing.Point(1190, 0)
        Me.Overview1_NextTool1.Size = New System.Drawing.Size(300, 50)
        Me.Overview1_NextTool1.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_NextTool1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_Next_Setup1)
        Me.Overview1_Next_Setup1.Location = New System.Drawing.Point(1500, 0)
        Me.Overview1_Next_Setup1.Size = New System.Drawing.Size(240, 50)
        Me.Overview1_Next_Setup1.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Next_Setup1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Overview1_Panel1.Controls.Add(Me.Overview1_Margin1)
        Me.Overview1_Margin1.Location = New System.Drawing.Point(1750, 0)
        Me.Overview1_Margin1.Size = New System.Drawing.Size(150, 50)
        Me.Overview1_Margin1.Font = New System.Drawing.Font("Arial", 20!)
        Me.Overview1_Margin1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.overview1_head_panel)
        Me.overview1_head_panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.overview1_head_panel.Size = New System.Drawing.Size(1024, 50)
        Me.overview1_head_panel.Controls.Add(Me.lbl_Overview1_Machine_Head)
        Me.lbl_Overview1_Machine_Head.Location = New System.Drawing.Point(10, 0)
        Me.lbl_Overview1_Machine_Head.Size = New System.Drawing.Size(220, 50)
        Me.lbl_Overview1_Machine_Head.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lbl_Overview1_Machine_Head.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.overview1_head_panel.Controls.Add(Me.lbl_Overview1_Article_Head)
        Me.lbl_Overview1_Article_Head.Location = New System.Drawing.Point(240, 0)
        Me.lbl_Overview1_Article_Head.Size = New System.Drawing.Size(330, 50)
        Me.lbl_Overview1_Article_Head.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lbl_Overview1_Article_Head.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.overview1_head_panel.Controls.Add(Me.lbl_Overview1_Planned_Cycles)
        Me.lbl_Overview1_Planned_Cycles.Location = New System.Drawing.Point(580, 0)
        Me.lbl_Overview1_Planned_Cycles.Size = New System.Drawing.Size(190, 50)
        Me.lbl_Overview1_Planned_Cycles.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lbl_Overview1_Planned_Cycles.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.overview1_head_panel.Controls.Add(Me.lbl_Overview1_Cycles_Run)
        Me.lbl_Overview1_Cycles_Run.Location = New System.Drawing.Point(780, 0)
        Me.lbl_Overview1_Cycles_Run.Size = New System.Drawing.Size(190, 50)
        Me.lbl_Overview1_Cycles_Run.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lbl_Overview1_Cycles_Run.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.overview1_head_panel.Controls.Add(Me.lbl_Overview1_Next_Tool)
        Me.lbl_Overview1_Next_Tool.Location = New System.Drawing.Point(1190, 0)
        Me.lbl_Overview1_Next_Tool.Size = New System.Drawing.Size(300, 50)
        Me.lbl_Overview1_Next_Tool.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lbl_Overview1_Next_Tool.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.overview1_head_panel.Controls.Add(Me.lbl_Overview1_Next_Setup)
        Me.lbl_Overview1_Next_Setup.Location = New System.Drawing.Point(1500, 0)
        Me.lbl_Overview1_Next_Setup.Size = New System.Drawing.Size(240, 50)
        Me.lbl_Overview1_Next_Setup.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lbl_Overview1_Next_Setup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.overview1_head_panel.Controls.Add(Me.lbl_Overview1_Margin)
        Me.lbl_Overview1_Margin.Location = New System.Drawing.Point(1750, 0)
        Me.lbl_Overview1_Margin.Size = New System.Drawing.Size(150, 50)
        Me.lbl_Overview1_Margin.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lbl_Overview1_Margin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpOverview1.Controls.Add(Me.lblOverview1Heading)
        Me.lblOverview1Heading.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblOverview1Heading.Size = New System.Drawing.Size(1024, 90)
        Me.lblOverview1Heading.Font = New System.Drawing.Font("Arial", 40!, System.Drawing.FontStyle.Bold)
        Me.lblOverview1Heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Overview1_Machine_Head.Text = "Machine"
        Me.lbl_Overview1_Article_Head.Text = "Article"
        Me.lbl_Overview1_Planned_Cycles.Text = "Planned cycles"
        Me.lbl_Overview1_Cycles_Run.Text = "Cycles run"
        Me.lbl_Overview1_Next_Tool.Text = "Next tool"
        Me.lbl_Overview1_Next_Setup.Text = "Next setup"
        Me.lbl_Overview1_Margin.Text = "Margin"
        '
        'tabpSetup_report
        '
        Me.tabpSetup_report.BackColor = System.Drawing.Color.Black
        Me.tabpSetup_report.ForeColor = System.Drawing.Color.White
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_14)
        Me.pnlCYRIBEX_setup_report_panel_14.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_14.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lblSetup_report_machine_14)
        Me.lblSetup_report_machine_14.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_14.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lblSetup_report_part_no_14)
        Me.lblSetup_report_part_no_14.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_14.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lbl_setup_report_next_orderstart_14)
        Me.lbl_setup_report_next_orderstart_14.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_14.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lblSetup_report_run_cycles_14)
        Me.lblSetup_report_run_cycles_14.Location = New System.Drawing.Point(620, 0)
        Me.lblSetup_report_run_cycles_14.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_run_cycles_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_run_cycles_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.pgbsetup_report_14)
        Me.pgbsetup_report_14.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_14.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lblSetup_report_next_part_14)
        Me.lblSetup_report_next_part_14.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_14.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lblSetup_report_next_setup_14)
        Me.lblSetup_report_next_setup_14.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_14.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lblSetup_report_margin_14)
        Me.lblSetup_report_margin_14.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_14.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_14.Controls.Add(Me.lblSetup_report_qty_14)
        Me.lblSetup_report_qty_14.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_14.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_13)
        Me.pnlCYRIBEX_setup_report_panel_13.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_13.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lblSetup_report_machine_13)
        Me.lblSetup_report_machine_13.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_13.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lblSetup_report_part_no_13)
        Me.lblSetup_report_part_no_13.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_13.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lbl_setup_report_next_orderstart_13)
        Me.lbl_setup_report_next_orderstart_13.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_13.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lbl_setup_report_calc_finished_13)
        Me.lbl_setup_report_calc_finished_13.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_13.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.pgbsetup_report_13)
        Me.pgbsetup_report_13.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_13.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lblSetup_report_next_part_13)
        Me.lblSetup_report_next_part_13.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_13.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lblSetup_report_next_setup_13)
        Me.lblSetup_report_next_setup_13.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_13.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lblSetup_report_margin_13)
        Me.lblSetup_report_margin_13.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_13.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_13.Controls.Add(Me.lblSetup_report_qty_13)
        Me.lblSetup_report_qty_13.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_13.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_12)
        Me.pnlCYRIBEX_setup_report_panel_12.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_12.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lblSetup_report_machine_12)
        Me.lblSetup_report_machine_12.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_12.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lblSetup_report_part_no_12)
        Me.lblSetup_report_part_no_12.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_12.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lbl_setup_report_next_orderstart_12)
        Me.lbl_setup_report_next_orderstart_12.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_12.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lbl_setup_report_calc_finished_12)
        Me.lbl_setup_report_calc_finished_12.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_12.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.pgbsetup_report_12)
        Me.pgbsetup_report_12.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_12.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lblSetup_report_next_part_12)
        Me.lblSetup_report_next_part_12.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_12.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lblSetup_report_next_setup_12)
        Me.lblSetup_report_next_setup_12.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_12.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lblSetup_report_margin_12)
        Me.lblSetup_report_margin_12.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_12.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_12.Controls.Add(Me.lblSetup_report_qty_12)
        Me.lblSetup_report_qty_12.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_12.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_11)
        Me.pnlCYRIBEX_setup_report_panel_11.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_11.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lblSetup_report_machine_11)
        Me.lblSetup_report_machine_11.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_11.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lblSetup_report_part_no_11)
        Me.lblSetup_report_part_no_11.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_11.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lbl_setup_report_next_orderstart_11)
        Me.lbl_setup_report_next_orderstart_11.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_11.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lbl_setup_report_calc_finished_11)
        Me.lbl_setup_report_calc_finished_11.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_11.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.pgbsetup_report_11)
        Me.pgbsetup_report_11.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_11.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lblSetup_report_next_part_11)
        Me.lblSetup_report_next_part_11.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_11.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lblSetup_report_next_setup_11)
        Me.lblSetup_report_next_setup_11.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_11.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lblSetup_report_margin_11)
        Me.lblSetup_report_margin_11.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_11.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_11.Controls.Add(Me.lblSetup_report_qty_11)
        Me.lblSetup_report_qty_11.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_11.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_10)
        Me.pnlCYRIBEX_setup_report_panel_10.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_10.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lblSetup_report_machine_10)
        Me.lblSetup_report_machine_10.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_10.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lblSetup_report_part_no_10)
        Me.lblSetup_report_part_no_10.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_10.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lbl_setup_report_next_orderstart_10)
        Me.lbl_setup_report_next_orderstart_10.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_10.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lbl_setup_report_calc_finished_10)
        Me.lbl_setup_report_calc_finished_10.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_10.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.pgbsetup_report_10)
        Me.pgbsetup_report_10.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_10.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lblSetup_report_next_part_10)
        Me.lblSetup_report_next_part_10.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_10.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lblSetup_report_next_setup_10)
        Me.lblSetup_report_next_setup_10.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_10.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lblSetup_report_margin_10)
        Me.lblSetup_report_margin_10.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_10.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_10.Controls.Add(Me.lblSetup_report_qty_10)
        Me.lblSetup_report_qty_10.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_10.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_9)
        Me.pnlCYRIBEX_setup_report_panel_9.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_9.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lblSetup_report_machine_9)
        Me.lblSetup_report_machine_9.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_9.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lblSetup_report_part_no_9)
        Me.lblSetup_report_part_no_9.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_9.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lbl_setup_report_next_orderstart_9)
        Me.lbl_setup_report_next_orderstart_9.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_9.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lbl_setup_report_calc_finished_9)
        Me.lbl_setup_report_calc_finished_9.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_9.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.pgbsetup_report_9)
        Me.pgbsetup_report_9.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_9.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lblSetup_report_next_part_9)
        Me.lblSetup_report_next_part_9.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_9.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lblSetup_report_next_setup_9)
        Me.lblSetup_report_next_setup_9.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_9.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lblSetup_report_margin_9)
        Me.lblSetup_report_margin_9.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_9.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_9.Controls.Add(Me.lblSetup_report_qty_9)
        Me.lblSetup_report_qty_9.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_9.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_8)
        Me.pnlCYRIBEX_setup_report_panel_8.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_8.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lblSetup_report_machine_8)
        Me.lblSetup_report_machine_8.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_8.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lblSetup_report_part_no_8)
        Me.lblSetup_report_part_no_8.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_8.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lbl_setup_report_next_orderstart_8)
        Me.lbl_setup_report_next_orderstart_8.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_8.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lbl_setup_report_calc_finished_8)
        Me.lbl_setup_report_calc_finished_8.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_8.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.pgbsetup_report_8)
        Me.pgbsetup_report_8.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_8.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lblSetup_report_next_part_8)
        Me.lblSetup_report_next_part_8.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_8.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lblSetup_report_next_setup_8)
        Me.lblSetup_report_next_setup_8.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_8.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lblSetup_report_margin_8)
        Me.lblSetup_report_margin_8.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_8.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_8.Controls.Add(Me.lblSetup_report_qty_8)
        Me.lblSetup_report_qty_8.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_8.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_7)
        Me.pnlCYRIBEX_setup_report_panel_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_7.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lblSetup_report_machine_7)
        Me.lblSetup_report_machine_7.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_7.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lblSetup_report_part_no_7)
        Me.lblSetup_report_part_no_7.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_7.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lbl_setup_report_next_orderstart_7)
        Me.lbl_setup_report_next_orderstart_7.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_7.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lbl_setup_report_calc_finished_7)
        Me.lbl_setup_report_calc_finished_7.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_7.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.pgbsetup_report_7)
        Me.pgbsetup_report_7.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_7.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lblSetup_report_next_part_7)
        Me.lblSetup_report_next_part_7.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_7.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lblSetup_report_next_setup_7)
        Me.lblSetup_report_next_setup_7.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_7.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lblSetup_report_margin_7)
        Me.lblSetup_report_margin_7.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_7.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_7.Controls.Add(Me.lblSetup_report_qty_7)
        Me.lblSetup_report_qty_7.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_7.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_6)
        Me.pnlCYRIBEX_setup_report_panel_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_6.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lblSetup_report_machine_6)
        Me.lblSetup_report_machine_6.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_6.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lblSetup_report_part_no_6)
        Me.lblSetup_report_part_no_6.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_6.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lbl_setup_report_next_orderstart_6)
        Me.lbl_setup_report_next_orderstart_6.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_6.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lbl_setup_report_calc_finished_6)
        Me.lbl_setup_report_calc_finished_6.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_6.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.pgbsetup_report_6)
        Me.pgbsetup_report_6.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_6.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lblSetup_report_next_part_6)
        Me.lblSetup_report_next_part_6.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_6.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lblSetup_report_next_setup_6)
        Me.lblSetup_report_next_setup_6.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_6.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lblSetup_report_margin_6)
        Me.lblSetup_report_margin_6.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_6.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_6.Controls.Add(Me.lblSetup_report_qty_6)
        Me.lblSetup_report_qty_6.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_6.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_5)
        Me.pnlCYRIBEX_setup_report_panel_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_5.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lblSetup_report_machine_5)
        Me.lblSetup_report_machine_5.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_5.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lblSetup_report_part_no_5)
        Me.lblSetup_report_part_no_5.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_5.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lbl_setup_report_next_orderstart_5)
        Me.lbl_setup_report_next_orderstart_5.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_5.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lbl_setup_report_calc_finished_5)
        Me.lbl_setup_report_calc_finished_5.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_5.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.pgbsetup_report_5)
        Me.pgbsetup_report_5.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_5.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lblSetup_report_next_part_5)
        Me.lblSetup_report_next_part_5.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_5.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lblSetup_report_next_setup_5)
        Me.lblSetup_report_next_setup_5.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_5.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lblSetup_report_margin_5)
        Me.lblSetup_report_margin_5.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_5.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_5.Controls.Add(Me.lblSetup_report_qty_5)
        Me.lblSetup_report_qty_5.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_5.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_4)
        Me.pnlCYRIBEX_setup_report_panel_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_4.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lblSetup_report_machine_4)
        Me.lblSetup_report_machine_4.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_4.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lblSetup_report_part_no_4)
        Me.lblSetup_report_part_no_4.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_4.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lbl_setup_report_next_orderstart_4)
        Me.lbl_setup_report_next_orderstart_4.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_4.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lbl_setup_report_calc_finished_4)
        Me.lbl_setup_report_calc_finished_4.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_4.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.pgbsetup_report_4)
        Me.pgbsetup_report_4.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_4.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lblSetup_report_next_part_4)
        Me.lblSetup_report_next_part_4.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_4.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lblSetup_report_next_setup_4)
        Me.lblSetup_report_next_setup_4.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_4.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lblSetup_report_margin_4)
        Me.lblSetup_report_margin_4.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_4.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_4.Controls.Add(Me.lblSetup_report_qty_4)
        Me.lblSetup_report_qty_4.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_4.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_3)
        Me.pnlCYRIBEX_setup_report_panel_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_3.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lblSetup_report_machine_3)
        Me.lblSetup_report_machine_3.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_3.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lblSetup_report_part_no_3)
        Me.lblSetup_report_part_no_3.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_3.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lbl_setup_report_next_orderstart_3)
        Me.lbl_setup_report_next_orderstart_3.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_3.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lbl_setup_report_calc_finished_3)
        Me.lbl_setup_report_calc_finished_3.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_3.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.pgbsetup_report_3)
        Me.pgbsetup_report_3.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_3.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lblSetup_report_next_part_3)
        Me.lblSetup_report_next_part_3.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_3.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lblSetup_report_next_setup_3)
        Me.lblSetup_report_next_setup_3.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_3.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lblSetup_report_margin_3)
        Me.lblSetup_report_margin_3.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_3.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_3.Controls.Add(Me.lblSetup_report_qty_3)
        Me.lblSetup_report_qty_3.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_3.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_2)
        Me.pnlCYRIBEX_setup_report_panel_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_2.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lblSetup_report_machine_2)
        Me.lblSetup_report_machine_2.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_2.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lblSetup_report_part_no_2)
        Me.lblSetup_report_part_no_2.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_2.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lbl_setup_report_next_orderstart_2)
        Me.lbl_setup_report_next_orderstart_2.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_2.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lbl_setup_report_calc_finished_2)
        Me.lbl_setup_report_calc_finished_2.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_2.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.pgbsetup_report_2)
        Me.pgbsetup_report_2.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_2.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lblSetup_report_next_part_2)
        Me.lblSetup_report_next_part_2.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_2.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lblSetup_report_next_setup_2)
        Me.lblSetup_report_next_setup_2.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_2.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lblSetup_report_margin_2)
        Me.lblSetup_report_margin_2.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_2.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_2.Controls.Add(Me.lblSetup_report_qty_2)
        Me.lblSetup_report_qty_2.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_2.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.pnlCYRIBEX_setup_report_panel_1)
        Me.pnlCYRIBEX_setup_report_panel_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCYRIBEX_setup_report_panel_1.Size = New System.Drawing.Size(1024, 50)
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lblSetup_report_machine_1)
        Me.lblSetup_report_machine_1.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_machine_1.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_machine_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_machine_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lblSetup_report_part_no_1)
        Me.lblSetup_report_part_no_1.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_part_no_1.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_part_no_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_part_no_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lbl_setup_report_next_orderstart_1)
        Me.lbl_setup_report_next_orderstart_1.Location = New System.Drawing.Point(460, 0)
        Me.lbl_setup_report_next_orderstart_1.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_next_orderstart_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_next_orderstart_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lbl_setup_report_calc_finished_1)
        Me.lbl_setup_report_calc_finished_1.Location = New System.Drawing.Point(620, 0)
        Me.lbl_setup_report_calc_finished_1.Size = New System.Drawing.Size(170, 50)
        Me.lbl_setup_report_calc_finished_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_calc_finished_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.pgbsetup_report_1)
        Me.pgbsetup_report_1.Location = New System.Drawing.Point(800, 10)
        Me.pgbsetup_report_1.Size = New System.Drawing.Size(180, 30)
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lblSetup_report_next_part_1)
        Me.lblSetup_report_next_part_1.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_next_part_1.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_next_part_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_part_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lblSetup_report_next_setup_1)
        Me.lblSetup_report_next_setup_1.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_next_setup_1.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_next_setup_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_next_setup_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lblSetup_report_margin_1)
        Me.lblSetup_report_margin_1.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_margin_1.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_margin_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_margin_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlCYRIBEX_setup_report_panel_1.Controls.Add(Me.lblSetup_report_qty_1)
        Me.lblSetup_report_qty_1.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_qty_1.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_qty_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lblSetup_report_qty_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.Panel15)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel15.Size = New System.Drawing.Size(1024, 50)
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_machine)
        Me.lblSetup_report_header_machine.Location = New System.Drawing.Point(10, 0)
        Me.lblSetup_report_header_machine.Size = New System.Drawing.Size(200, 50)
        Me.lblSetup_report_header_machine.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_machine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_part_no)
        Me.lblSetup_report_header_part_no.Location = New System.Drawing.Point(220, 0)
        Me.lblSetup_report_header_part_no.Size = New System.Drawing.Size(230, 50)
        Me.lblSetup_report_header_part_no.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_part_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_next_order_planned_start)
        Me.lblSetup_report_header_next_order_planned_start.Location = New System.Drawing.Point(460, 0)
        Me.lblSetup_report_header_next_order_planned_start.Size = New System.Drawing.Size(150, 50)
        Me.lblSetup_report_header_next_order_planned_start.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_next_order_planned_start.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_calc_finished)
        Me.lblSetup_report_header_calc_finished.Location = New System.Drawing.Point(620, 0)
        Me.lblSetup_report_header_calc_finished.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_header_calc_finished.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_calc_finished.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_next_part)
        Me.lblSetup_report_header_next_part.Location = New System.Drawing.Point(990, 0)
        Me.lblSetup_report_header_next_part.Size = New System.Drawing.Size(260, 50)
        Me.lblSetup_report_header_next_part.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_next_part.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_next_setup)
        Me.lblSetup_report_header_next_setup.Location = New System.Drawing.Point(1260, 0)
        Me.lblSetup_report_header_next_setup.Size = New System.Drawing.Size(170, 50)
        Me.lblSetup_report_header_next_setup.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_next_setup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_margin)
        Me.lblSetup_report_header_margin.Location = New System.Drawing.Point(1440, 0)
        Me.lblSetup_report_header_margin.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_header_margin.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_margin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel15.Controls.Add(Me.lblSetup_report_header_qty)
        Me.lblSetup_report_header_qty.Location = New System.Drawing.Point(1580, 0)
        Me.lblSetup_report_header_qty.Size = New System.Drawing.Size(130, 50)
        Me.lblSetup_report_header_qty.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header_qty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpSetup_report.Controls.Add(Me.lblSetup_report_header)
        Me.lblSetup_report_header.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSetup_report_header.Size = New System.Drawing.Size(1024, 90)
        Me.lblSetup_report_header.Font = New System.Drawing.Font("Arial", 40!, System.Drawing.FontStyle.Bold)
        Me.lblSetup_report_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabSetup_report_v2
        '
        Me.tabSetup_report_v2.BackColor = System.Drawing.Color.Black
        Me.tabSetup_report_v2.ForeColor = System.Drawing.Color.White
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_14)
        Me.pnlSetup_report_v2_14.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_14.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_machine_14)
        Me.lbl_setup_report_v2_machine_14.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_14.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_part_14)
        Me.lbl_setup_report_v2_part_14.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_14.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_qty_14)
        Me.lbl_setup_report_v2_qty_14.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_14.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_progress_14)
        Me.lbl_setup_report_v2_progress_14.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_14.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_next_part_14)
        Me.lbl_setup_report_v2_next_part_14.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_14.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_calc_ready_14)
        Me.lbl_setup_report_v2_calc_ready_14.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_14.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_rem_hours_14)
        Me.lbl_setup_report_v2_rem_hours_14.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_14.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_14.Controls.Add(Me.lbl_setup_report_v2_margin_14)
        Me.lbl_setup_report_v2_margin_14.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_14.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_14.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_13)
        Me.pnlSetup_report_v2_13.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_13.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_machine_13)
        Me.lbl_setup_report_v2_machine_13.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_13.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_part_13)
        Me.lbl_setup_report_v2_part_13.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_13.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_qty_13)
        Me.lbl_setup_report_v2_qty_13.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_13.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_progress_13)
        Me.lbl_setup_report_v2_progress_13.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_13.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_next_part_13)
        Me.lbl_setup_report_v2_next_part_13.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_13.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_calc_ready_13)
        Me.lbl_setup_report_v2_calc_ready_13.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_13.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_rem_hours_13)
        Me.lbl_setup_report_v2_rem_hours_13.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_13.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_13.Controls.Add(Me.lbl_setup_report_v2_margin_13)
        Me.lbl_setup_report_v2_margin_13.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_13.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_13.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_12)
        Me.pnlSetup_report_v2_12.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_12.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_machine_12)
        Me.lbl_setup_report_v2_machine_12.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_12.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_part_12)
        Me.lbl_setup_report_v2_part_12.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_12.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_qty_12)
        Me.lbl_setup_report_v2_qty_12.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_12.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_progress_12)
        Me.lbl_setup_report_v2_progress_12.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_12.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_next_part_12)
        Me.lbl_setup_report_v2_next_part_12.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_12.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_calc_ready_12)
        Me.lbl_setup_report_v2_calc_ready_12.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_12.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_rem_hours_12)
        Me.lbl_setup_report_v2_rem_hours_12.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_12.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_12.Controls.Add(Me.lbl_setup_report_v2_margin_12)
        Me.lbl_setup_report_v2_margin_12.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_12.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_12.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_11)
        Me.pnlSetup_report_v2_11.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_11.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_machine_11)
        Me.lbl_setup_report_v2_machine_11.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_11.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_part_11)
        Me.lbl_setup_report_v2_part_11.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_11.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_qty_11)
        Me.lbl_setup_report_v2_qty_11.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_11.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_progress_11)
        Me.lbl_setup_report_v2_progress_11.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_11.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_next_part_11)
        Me.lbl_setup_report_v2_next_part_11.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_11.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_calc_ready_11)
        Me.lbl_setup_report_v2_calc_ready_11.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_11.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_rem_hours_11)
        Me.lbl_setup_report_v2_rem_hours_11.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_11.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_11.Controls.Add(Me.lbl_setup_report_v2_margin_11)
        Me.lbl_setup_report_v2_margin_11.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_11.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_11.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_10)
        Me.pnlSetup_report_v2_10.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_10.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_machine_10)
        Me.lbl_setup_report_v2_machine_10.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_10.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_part_10)
        Me.lbl_setup_report_v2_part_10.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_10.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_qty_10)
        Me.lbl_setup_report_v2_qty_10.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_10.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_progress_10)
        Me.lbl_setup_report_v2_progress_10.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_10.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_next_part_10)
        Me.lbl_setup_report_v2_next_part_10.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_10.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_calc_ready_10)
        Me.lbl_setup_report_v2_calc_ready_10.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_10.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_rem_hours_10)
        Me.lbl_setup_report_v2_rem_hours_10.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_10.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_10.Controls.Add(Me.lbl_setup_report_v2_margin_10)
        Me.lbl_setup_report_v2_margin_10.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_10.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_10.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_9)
        Me.pnlSetup_report_v2_9.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_9.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_machine_9)
        Me.lbl_setup_report_v2_machine_9.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_9.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_part_9)
        Me.lbl_setup_report_v2_part_9.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_9.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_qty_9)
        Me.lbl_setup_report_v2_qty_9.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_9.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_progress_9)
        Me.lbl_setup_report_v2_progress_9.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_9.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_next_part_9)
        Me.lbl_setup_report_v2_next_part_9.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_9.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_calc_ready_9)
        Me.lbl_setup_report_v2_calc_ready_9.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_9.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_rem_hours_9)
        Me.lbl_setup_report_v2_rem_hours_9.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_9.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_9.Controls.Add(Me.lbl_setup_report_v2_margin_9)
        Me.lbl_setup_report_v2_margin_9.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_9.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_9.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_8)
        Me.pnlSetup_report_v2_8.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_8.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_machine_8)
        Me.lbl_setup_report_v2_machine_8.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_8.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_part_8)
        Me.lbl_setup_report_v2_part_8.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_8.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_qty_8)
        Me.lbl_setup_report_v2_qty_8.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_8.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_progress_8)
        Me.lbl_setup_report_v2_progress_8.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_8.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_next_part_8)
        Me.lbl_setup_report_v2_next_part_8.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_8.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_calc_ready_8)
        Me.lbl_setup_report_v2_calc_ready_8.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_8.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_rem_hours_8)
        Me.lbl_setup_report_v2_rem_hours_8.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_8.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_8.Controls.Add(Me.lbl_setup_report_v2_margin_8)
        Me.lbl_setup_report_v2_margin_8.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_8.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_8.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_7)
        Me.pnlSetup_report_v2_7.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_7.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_machine_7)
        Me.lbl_setup_report_v2_machine_7.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_7.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_part_7)
        Me.lbl_setup_report_v2_part_7.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_7.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_qty_7)
        Me.lbl_setup_report_v2_qty_7.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_7.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_progress_7)
        Me.lbl_setup_report_v2_progress_7.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_7.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_next_part_7)
        Me.lbl_setup_report_v2_next_part_7.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_7.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_calc_ready_7)
        Me.lbl_setup_report_v2_calc_ready_7.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_7.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_rem_hours_7)
        Me.lbl_setup_report_v2_rem_hours_7.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_7.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_7.Controls.Add(Me.lbl_setup_report_v2_margin_7)
        Me.lbl_setup_report_v2_margin_7.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_7.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_7.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_6)
        Me.pnlSetup_report_v2_6.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_6.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_machine_6)
        Me.lbl_setup_report_v2_machine_6.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_6.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_part_6)
        Me.lbl_setup_report_v2_part_6.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_6.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_qty_6)
        Me.lbl_setup_report_v2_qty_6.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_6.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_progress_6)
        Me.lbl_setup_report_v2_progress_6.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_6.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_next_part_6)
        Me.lbl_setup_report_v2_next_part_6.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_6.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_calc_ready_6)
        Me.lbl_setup_report_v2_calc_ready_6.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_6.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_rem_hours_6)
        Me.lbl_setup_report_v2_rem_hours_6.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_6.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_6.Controls.Add(Me.lbl_setup_report_v2_margin_6)
        Me.lbl_setup_report_v2_margin_6.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_6.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_6.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_5)
        Me.pnlSetup_report_v2_5.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_5.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_machine_5)
        Me.lbl_setup_report_v2_machine_5.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_5.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_part_5)
        Me.lbl_setup_report_v2_part_5.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_5.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_qty_5)
        Me.lbl_setup_report_v2_qty_5.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_5.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_progress_5)
        Me.lbl_setup_report_v2_progress_5.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_5.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_next_part_5)
        Me.lbl_setup_report_v2_next_part_5.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_5.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_calc_ready_5)
        Me.lbl_setup_report_v2_calc_ready_5.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_5.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_rem_hours_5)
        Me.lbl_setup_report_v2_rem_hours_5.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_5.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_5.Controls.Add(Me.lbl_setup_report_v2_margin_5)
        Me.lbl_setup_report_v2_margin_5.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_5.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_5.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_4)
        Me.pnlSetup_report_v2_4.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_4.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_machine_4)
        Me.lbl_setup_report_v2_machine_4.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_4.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_part_4)
        Me.lbl_setup_report_v2_part_4.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_4.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_qty_4)
        Me.lbl_setup_report_v2_qty_4.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_4.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_progress_4)
        Me.lbl_setup_report_v2_progress_4.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_4.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_next_part_4)
        Me.lbl_setup_report_v2_next_part_4.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_4.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_calc_ready_4)
        Me.lbl_setup_report_v2_calc_ready_4.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_4.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_rem_hours_4)
        Me.lbl_setup_report_v2_rem_hours_4.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_4.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_4.Controls.Add(Me.lbl_setup_report_v2_margin_4)
        Me.lbl_setup_report_v2_margin_4.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_4.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_4.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_3)
        Me.pnlSetup_report_v2_3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_3.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_machine_3)
        Me.lbl_setup_report_v2_machine_3.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_3.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_part_3)
        Me.lbl_setup_report_v2_part_3.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_3.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_qty_3)
        Me.lbl_setup_report_v2_qty_3.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_3.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_progress_3)
        Me.lbl_setup_report_v2_progress_3.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_3.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_next_part_3)
        Me.lbl_setup_report_v2_next_part_3.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_3.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_calc_ready_3)
        Me.lbl_setup_report_v2_calc_ready_3.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_3.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_rem_hours_3)
        Me.lbl_setup_report_v2_rem_hours_3.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_3.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_3.Controls.Add(Me.lbl_setup_report_v2_margin_3)
        Me.lbl_setup_report_v2_margin_3.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_3.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_3.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_2)
        Me.pnlSetup_report_v2_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_2.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_machine_2)
        Me.lbl_setup_report_v2_machine_2.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_2.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_part_2)
        Me.lbl_setup_report_v2_part_2.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_2.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_qty_2)
        Me.lbl_setup_report_v2_qty_2.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_2.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_progress_2)
        Me.lbl_setup_report_v2_progress_2.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_2.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_next_part_2)
        Me.lbl_setup_report_v2_next_part_2.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_2.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_calc_ready_2)
        Me.lbl_setup_report_v2_calc_ready_2.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_2.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_rem_hours_2)
        Me.lbl_setup_report_v2_rem_hours_2.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_2.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_2.Controls.Add(Me.lbl_setup_report_v2_margin_2)
        Me.lbl_setup_report_v2_margin_2.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_2.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_2.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_1)
        Me.pnlSetup_report_v2_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_1.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_machine_1)
        Me.lbl_setup_report_v2_machine_1.Location = New System.Drawing.Point(10, 0)
        Me.lbl_setup_report_v2_machine_1.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_machine_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_machine_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_part_1)
        Me.lbl_setup_report_v2_part_1.Location = New System.Drawing.Point(220, 0)
        Me.lbl_setup_report_v2_part_1.Size = New System.Drawing.Size(250, 50)
        Me.lbl_setup_report_v2_part_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_part_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_qty_1)
        Me.lbl_setup_report_v2_qty_1.Location = New System.Drawing.Point(480, 0)
        Me.lbl_setup_report_v2_qty_1.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_qty_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_qty_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_progress_1)
        Me.lbl_setup_report_v2_progress_1.Location = New System.Drawing.Point(640, 10)
        Me.lbl_setup_report_v2_progress_1.Size = New System.Drawing.Size(200, 30)
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_next_part_1)
        Me.lbl_setup_report_v2_next_part_1.Location = New System.Drawing.Point(850, 0)
        Me.lbl_setup_report_v2_next_part_1.Size = New System.Drawing.Size(260, 50)
        Me.lbl_setup_report_v2_next_part_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_next_part_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_calc_ready_1)
        Me.lbl_setup_report_v2_calc_ready_1.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_setup_report_v2_calc_ready_1.Size = New System.Drawing.Size(200, 50)
        Me.lbl_setup_report_v2_calc_ready_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_calc_ready_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_rem_hours_1)
        Me.lbl_setup_report_v2_rem_hours_1.Location = New System.Drawing.Point(1330, 0)
        Me.lbl_setup_report_v2_rem_hours_1.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_rem_hours_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_rem_hours_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_1.Controls.Add(Me.lbl_setup_report_v2_margin_1)
        Me.lbl_setup_report_v2_margin_1.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_setup_report_v2_margin_1.Size = New System.Drawing.Size(150, 50)
        Me.lbl_setup_report_v2_margin_1.Font = New System.Drawing.Font("Arial", 18!)
        Me.lbl_setup_report_v2_margin_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.pnlSetup_report_v2_header2)
        Me.pnlSetup_report_v2_header2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlSetup_report_v2_header2.Size = New System.Drawing.Size(1024, 50)
        Me.pnlSetup_report_v2_header2.Controls.Add(Me.lbl_header_setup_report_v2_machine)
        Me.lbl_header_setup_report_v2_machine.Location = New System.Drawing.Point(10, 0)
        Me.lbl_header_setup_report_v2_machine.Size = New System.Drawing.Size(200, 50)
        Me.lbl_header_setup_report_v2_machine.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lbl_header_setup_report_v2_machine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_header2.Controls.Add(Me.lbl_header_setup_report_v2_part)
        Me.lbl_header_setup_report_v2_part.Location = New System.Drawing.Point(220, 0)
        Me.lbl_header_setup_report_v2_part.Size = New System.Drawing.Size(250, 50)
        Me.lbl_header_setup_report_v2_part.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lbl_header_setup_report_v2_part.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_header2.Controls.Add(Me.lbl_header_setup_report_v2_qty)
        Me.lbl_header_setup_report_v2_qty.Location = New System.Drawing.Point(480, 0)
        Me.lbl_header_setup_report_v2_qty.Size = New System.Drawing.Size(150, 50)
        Me.lbl_header_setup_report_v2_qty.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lbl_header_setup_report_v2_qty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_header2.Controls.Add(Me.lbl_header_setup_report_v2_next_part)
        Me.lbl_header_setup_report_v2_next_part.Location = New System.Drawing.Point(850, 0)
        Me.lbl_header_setup_report_v2_next_part.Size = New System.Drawing.Size(260, 50)
        Me.lbl_header_setup_report_v2_next_part.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lbl_header_setup_report_v2_next_part.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_header2.Controls.Add(Me.lbl_header_setup_report_v2_calc_ready)
        Me.lbl_header_setup_report_v2_calc_ready.Location = New System.Drawing.Point(1120, 0)
        Me.lbl_header_setup_report_v2_calc_ready.Size = New System.Drawing.Size(200, 50)
        Me.lbl_header_setup_report_v2_calc_ready.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lbl_header_setup_report_v2_calc_ready.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnlSetup_report_v2_header2.Controls.Add(Me.lbl_header_setup_report_v2_margin)
        Me.lbl_header_setup_report_v2_margin.Location = New System.Drawing.Point(1490, 0)
        Me.lbl_header_setup_report_v2_margin.Size = New System.Drawing.Size(150, 50)
        Me.lbl_header_setup_report_v2_margin.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Bold)
        Me.lbl_header_setup_report_v2_margin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabSetup_report_v2.Controls.Add(Me.lblHeader_setup_report_v2)
        Me.lblHeader_setup_report_v2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader_setup_report_v2.Size = New System.Drawing.Size(1024, 90)
        Me.lblHeader_setup_report_v2.Font = New System.Drawing.Font("Arial", 40!, System.Drawing.FontStyle.Bold)
        Me.lblHeader_setup_report_v2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dynamic pages
        '
        Me.tabpDynamic1.Controls.Add(Me.pbDynamic1)
        Me.pbDynamic1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpDynamic2.Controls.Add(Me.pbDynamic2)
        Me.pbDynamic2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'chart pages
        '
        Me.tabpRunning_24hours.Controls.Add(Me.chRunning_24hours)
        Me.chRunning_24hours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpRunning_24_hours_backdrop.Controls.Add(Me.ccRolling_24_hours_qty)
        Me.ccRolling_24_hours_qty.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabpGT_tabular_diagram.Controls.Add(Me.tlpGT_tabular_diagrams)
        Me.tlpGT_tabular_diagrams.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_tabular_diagrams.ColumnCount = 2
        Me.tlpGT_tabular_diagrams.RowCount = 2
        Me.tlpGT_tabular_diagrams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.tlpGT_tabular_diagrams.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.tlpGT_tabular_diagrams.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.tlpGT_tabular_diagrams.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.tlpGT_tabular_diagrams.Controls.Add(Me.chartGT_tabular_diagrams_machines_1_to_4, 0, 0)
        Me.chartGT_tabular_diagrams_machines_1_to_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_tabular_diagrams.Controls.Add(Me.chartGT_tabular_diagrams_machine_5, 1, 0)
        Me.chartGT_tabular_diagrams_machine_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_tabular_diagrams.Controls.Add(Me.chartGT_tabular_diagrams_machine_6, 0, 1)
        Me.chartGT_tabular_diagrams_machine_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_tabular_diagrams.Controls.Add(Me.chartGT_tabular_diagrams_machine_7_to_9, 1, 1)
        Me.chartGT_tabular_diagrams_machine_7_to_9.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'tabpGT_machine_1_to_4
        '
        Me.tabpGT_machine_1_to_4.Controls.Add(Me.tlpGT_machine_1_to_4_main)
        Me.tlpGT_machine_1_to_4_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_1_to_4_main.ColumnCount = 5
        Me.tlpGT_machine_1_to_4_main.RowCount = 2
        Me.tlpGT_machine_1_to_4_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_1_to_4_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_1_to_4_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_1_to_4_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_1_to_4_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_1_to_4_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60!))
        Me.tlpGT_machine_1_to_4_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40!))
        Me.tlpGT_machine_1_to_4_main.Controls.Add(Me.tlpMachine_1_to_4_machine_0, 0, 0)
        Me.tlpMachine_1_to_4_machine_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_0.ColumnCount = 1
        Me.tlpMachine_1_to_4_machine_0.RowCount = 5
        Me.tlpMachine_1_to_4_machine_0.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpMachine_1_to_4_machine_0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_0.Controls.Add(Me.lblMachine_1_4_machine_description_0, 0, 0)
        Me.lblMachine_1_4_machine_description_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_4_machine_description_0.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_4_machine_description_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_0.Controls.Add(Me.pbMachine_1_to_4_machine_0, 0, 1)
        Me.pbMachine_1_to_4_machine_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMachine_1_to_4_machine_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpMachine_1_to_4_machine_0.Controls.Add(Me.GroupBox12, 0, 2)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox12.Controls.Add(Me.lblMachine_1_to_4_machine_0_stat_value_1)
        Me.lblMachine_1_to_4_machine_0_stat_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_0_stat_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_0_stat_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_0.Controls.Add(Me.GroupBox3, 0, 3)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Controls.Add(Me.lblMachine_1_to_4_machine_0_stat_value_2)
        Me.lblMachine_1_to_4_machine_0_stat_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_0_stat_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_0_stat_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_0.Controls.Add(Me.GroupBox7, 0, 4)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Controls.Add(Me.lblMachine_1_to_4_machine_0_stat_value_3)
        Me.lblMachine_1_to_4_machine_0_stat_value_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_0_stat_value_3.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_0_stat_value_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_1_to_4_main.Controls.Add(Me.tlpMachine_1_to_4_machine_1, 1, 0)
        Me.tlpMachine_1_to_4_machine_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_1.ColumnCount = 1
        Me.tlpMachine_1_to_4_machine_1.RowCount = 5
        Me.tlpMachine_1_to_4_machine_1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpMachine_1_to_4_machine_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_1.Controls.Add(Me.lblMachine_1_4_machine_description_1, 0, 0)
        Me.lblMachine_1_4_machine_description_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_4_machine_description_1.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_4_machine_description_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_1.Controls.Add(Me.pbMachine_1_to_4_machine_1, 0, 1)
        Me.pbMachine_1_to_4_machine_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMachine_1_to_4_machine_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpMachine_1_to_4_machine_1.Controls.Add(Me.GroupBox17, 0, 2)
        Me.GroupBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox17.Controls.Add(Me.lblMachine_1_to_4_machine_1_stat_value_1)
        Me.lblMachine_1_to_4_machine_1_stat_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_1_stat_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_1_stat_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_1.Controls.Add(Me.GroupBox16, 0, 3)
        Me.GroupBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox16.Controls.Add(Me.lblMachine_1_to_4_machine_1_stat_value_2)
        Me.lblMachine_1_to_4_machine_1_stat_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_1_stat_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_1_stat_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_1.Controls.Add(Me.GroupBox15, 0, 4)
        Me.GroupBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox15.Controls.Add(Me.lblMachine_1_to_4_machine_1_stat_value_3)
        Me.lblMachine_1_to_4_machine_1_stat_value_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_1_stat_value_3.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_1_stat_value_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_1_to_4_main.Controls.Add(Me.tlpMachine_1_to_4_machine_2, 2, 0)
        Me.tlpMachine_1_to_4_machine_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_2.ColumnCount = 1
        Me.tlpMachine_1_to_4_machine_2.RowCount = 5
        Me.tlpMachine_1_to_4_machine_2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpMachine_1_to_4_machine_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_2.Controls.Add(Me.lblMachine_1_4_machine_description_2, 0, 0)
        Me.lblMachine_1_4_machine_description_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_4_machine_description_2.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_4_machine_description_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_2.Controls.Add(Me.pbMachine_1_to_4_machine_2, 0, 1)
        Me.pbMachine_1_to_4_machine_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMachine_1_to_4_machine_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpMachine_1_to_4_machine_2.Controls.Add(Me.GroupBox19, 0, 2)
        Me.GroupBox19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox19.Controls.Add(Me.lblMachine_1_to_4_machine_2_stat_value_1)
        Me.lblMachine_1_to_4_machine_2_stat_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_2_stat_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_2_stat_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_2.Controls.Add(Me.GroupBox13, 0, 3)
        Me.GroupBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox13.Controls.Add(Me.lblMachine_1_to_4_machine_2_stat_value_2)
        Me.lblMachine_1_to_4_machine_2_stat_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_2_stat_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_2_stat_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_2.Controls.Add(Me.GroupBox18, 0, 4)
        Me.GroupBox18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox18.Controls.Add(Me.lblMachine_1_to_4_machine_2_stat_value_3)
        Me.lblMachine_1_to_4_machine_2_stat_value_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_2_stat_value_3.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_2_stat_value_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_1_to_4_main.Controls.Add(Me.tlpMachine_1_to_4_machine_3, 3, 0)
        Me.tlpMachine_1_to_4_machine_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_3.ColumnCount = 1
        Me.tlpMachine_1_to_4_machine_3.RowCount = 5
        Me.tlpMachine_1_to_4_machine_3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpMachine_1_to_4_machine_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_3.Controls.Add(Me.lblMachine_1_4_machine_description_3, 0, 0)
        Me.lblMachine_1_4_machine_description_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_4_machine_description_3.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_4_machine_description_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_3.Controls.Add(Me.pbMachine_1_to_4_machine_3, 0, 1)
        Me.pbMachine_1_to_4_machine_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMachine_1_to_4_machine_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpMachine_1_to_4_machine_3.Controls.Add(Me.GroupBox22, 0, 2)
        Me.GroupBox22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox22.Controls.Add(Me.lblMachine_1_to_4_machine_3_stat_value_1)
        Me.lblMachine_1_to_4_machine_3_stat_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_3_stat_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_3_stat_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_3.Controls.Add(Me.GroupBox20, 0, 3)
        Me.GroupBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox20.Controls.Add(Me.lblMachine_1_to_4_machine_3_stat_value_2)
        Me.lblMachine_1_to_4_machine_3_stat_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_3_stat_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_3_stat_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_3.Controls.Add(Me.GroupBox21, 0, 4)
        Me.GroupBox21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox21.Controls.Add(Me.lblMachine_1_to_4_machine_3_stat_value_3)
        Me.lblMachine_1_to_4_machine_3_stat_value_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_3_stat_value_3.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_3_stat_value_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_1_to_4_main.Controls.Add(Me.tlpMachine_1_to_4_machine_4, 4, 0)
        Me.tlpMachine_1_to_4_machine_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMachine_1_to_4_machine_4.ColumnCount = 1
        Me.tlpMachine_1_to_4_machine_4.RowCount = 5
        Me.tlpMachine_1_to_4_machine_4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpMachine_1_to_4_machine_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpMachine_1_to_4_machine_4.Controls.Add(Me.lblMachine_1_4_machine_description_4, 0, 0)
        Me.lblMachine_1_4_machine_description_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_4_machine_description_4.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_4_machine_description_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_4.Controls.Add(Me.pbMachine_1_to_4_machine_4, 0, 1)
        Me.pbMachine_1_to_4_machine_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMachine_1_to_4_machine_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpMachine_1_to_4_machine_4.Controls.Add(Me.GroupBox26, 0, 2)
        Me.GroupBox26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox26.Controls.Add(Me.lblMachine_1_to_4_machine_4_stat_value_1)
        Me.lblMachine_1_to_4_machine_4_stat_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_4_stat_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_4_stat_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_4.Controls.Add(Me.GroupBox23, 0, 3)
        Me.GroupBox23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox23.Controls.Add(Me.lblMachine_1_to_4_machine_4_stat_value_2)
        Me.lblMachine_1_to_4_machine_4_stat_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_4_stat_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_4_stat_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpMachine_1_to_4_machine_4.Controls.Add(Me.GroupBox24, 0, 4)
        Me.GroupBox24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox24.Controls.Add(Me.lblMachine_1_to_4_machine_4_stat_value_3)
        Me.lblMachine_1_to_4_machine_4_stat_value_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_1_to_4_machine_4_stat_value_3.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_1_to_4_machine_4_stat_value_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_1_to_4_main.Controls.Add(Me.chartRunning24_1_to_4, 0, 1)
        Me.chartRunning24_1_to_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_1_to_4_main.SetColumnSpan(Me.chartRunning24_1_to_4, 5)
        '
        'tabpGT_machine_5_and_6
        '
        Me.tabpGT_machine_5_and_6.Controls.Add(Me.tlpGT_machine_5_and_6)
        Me.tlpGT_machine_5_and_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6.ColumnCount = 1
        Me.tlpGT_machine_5_and_6.RowCount = 2
        Me.tlpGT_machine_5_and_6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpGT_machine_5_and_6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.tlpGT_machine_5_and_6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        Me.tlpGT_machine_5_and_6.Controls.Add(Me.tlpGT_machine_5_and_6_upper, 0, 0)
        Me.tlpGT_machine_5_and_6_upper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6.Controls.Add(Me.tlpGT_machine_5_and_6_lower, 0, 1)
        Me.tlpGT_machine_5_and_6_lower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6_upper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6_upper.ColumnCount = 7
        Me.tlpGT_machine_5_and_6_upper.RowCount = 1
        Me.tlpGT_machine_5_and_6_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15!))
        Me.tlpGT_machine_5_and_6_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpGT_machine_5_and_6_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpGT_machine_5_and_6_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpGT_machine_5_and_6_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpGT_machine_5_and_6_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5!))
        Me.tlpGT_machine_5_and_6_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35!))
        Me.tlpGT_machine_5_and_6_upper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpGT_machine_5_and_6_upper.Controls.Add(Me.lblMachine_5_description, 0, 0)
        Me.lblMachine_5_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_5_description.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_5_description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_5_and_6_upper.Controls.Add(Me.pbMachine_5, 1, 0)
        Me.pbMachine_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMachine_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpGT_machine_5_and_6_upper.Controls.Add(Me.GroupBox14, 2, 0)
        Me.GroupBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox14.Controls.Add(Me.lblGT56_Calc_stat_value_1_machine_5)
        Me.lblGT56_Calc_stat_value_1_machine_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT56_Calc_stat_value_1_machine_5.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblGT56_Calc_stat_value_1_machine_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_5_and_6_upper.Controls.Add(Me.GroupBox9, 3, 0)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.Controls.Add(Me.lblGT56_Calc_stat_value_2_machine_5)
        Me.lblGT56_Calc_stat_value_2_machine_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT56_Calc_stat_value_2_machine_5.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblGT56_Calc_stat_value_2_machine_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_5_and_6_upper.Controls.Add(Me.GroupBox1, 4, 0)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Controls.Add(Me.lblGT56_Calc_stat_value_3_machine_5)
        Me.lblGT56_Calc_stat_value_3_machine_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT56_Calc_stat_value_3_machine_5.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblGT56_Calc_stat_value_3_machine_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_5_and_6_upper.Controls.Add(Me.gpbMachine_5_status, 5, 0)
        Me.gpbMachine_5_status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6_upper.Controls.Add(Me.chart_running_24_hours_machine_5, 6, 0)
        Me.chart_running_24_hours_machine_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6_lower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6_lower.ColumnCount = 6
        Me.tlpGT_machine_5_and_6_lower.RowCount = 1
        Me.tlpGT_machine_5_and_6_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15!))
        Me.tlpGT_machine_5_and_6_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpGT_machine_5_and_6_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpGT_machine_5_and_6_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10!))
        Me.tlpGT_machine_5_and_6_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5!))
        Me.tlpGT_machine_5_and_6_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45!))
        Me.tlpGT_machine_5_and_6_lower.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpGT_machine_5_and_6_lower.Controls.Add(Me.lblMachine_6_description, 0, 0)
        Me.lblMachine_6_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_6_description.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_6_description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_5_and_6_lower.Controls.Add(Me.pbMachine_6, 1, 0)
        Me.pbMachine_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMachine_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpGT_machine_5_and_6_lower.Controls.Add(Me.GroupBox29, 2, 0)
        Me.GroupBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox29.Controls.Add(Me.lblGT56_Calc_stat_value_1_machine_6)
        Me.lblGT56_Calc_stat_value_1_machine_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT56_Calc_stat_value_1_machine_6.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblGT56_Calc_stat_value_1_machine_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_5_and_6_lower.Controls.Add(Me.GroupBox25, 3, 0)
        Me.GroupBox25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox25.Controls.Add(Me.lblGT56_Calc_stat_value_2_machine_6)
        Me.lblGT56_Calc_stat_value_2_machine_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT56_Calc_stat_value_2_machine_6.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblGT56_Calc_stat_value_2_machine_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_5_and_6_lower.Controls.Add(Me.gpbMachine_6_status, 4, 0)
        Me.gpbMachine_6_status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_5_and_6_lower.Controls.Add(Me.chart_running_24_hours_machine_6, 5, 0)
        Me.chart_running_24_hours_machine_6.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'tabpGT_machine_7_8_9
        '
        Me.tabpGT_machine_7_8_9.Controls.Add(Me.tlpGT_machine_789_main)
        Me.tlpGT_machine_789_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_789_main.ColumnCount = 1
        Me.tlpGT_machine_789_main.RowCount = 4
        Me.tlpGT_machine_789_main.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpGT_machine_789_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_789_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_789_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tlpGT_machine_789_main.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40!))
        Me.tlpGT_machine_789_main.Controls.Add(Me.gbpGT_machine_7_8_9_machine_7, 0, 0)
        Me.gbpGT_machine_7_8_9_machine_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbpGT_machine_7_8_9_machine_7.Controls.Add(Me.tlpGT_machine_7_8_9_upper)
        Me.tlpGT_machine_7_8_9_upper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_7_8_9_upper.ColumnCount = 4
        Me.tlpGT_machine_7_8_9_upper.RowCount = 1
        Me.tlpGT_machine_7_8_9_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_upper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_upper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpGT_machine_7_8_9_upper.Controls.Add(Me.lblGT_789_machine_7_description, 0, 0)
        Me.lblGT_789_machine_7_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT_789_machine_7_description.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblGT_789_machine_7_description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_7_8_9_upper.Controls.Add(Me.pbGT_789_machine_7, 1, 0)
        Me.pbGT_789_machine_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbGT_789_machine_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpGT_machine_7_8_9_upper.Controls.Add(Me.GroupBox6, 2, 0)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Controls.Add(Me.lblMachine_789_machine_7_calc_value_1)
        Me.lblMachine_789_machine_7_calc_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_789_machine_7_calc_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_789_machine_7_calc_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_7_8_9_upper.Controls.Add(Me.GroupBox5, 3, 0)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Controls.Add(Me.lblMachine_789_machine_7_calc_value_2)
        Me.lblMachine_789_machine_7_calc_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_789_machine_7_calc_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_789_machine_7_calc_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_789_main.Controls.Add(Me.gbpGT_machine_7_8_9_machine_8, 0, 1)
        Me.gbpGT_machine_7_8_9_machine_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbpGT_machine_7_8_9_machine_8.Controls.Add(Me.tlpGT_machine_7_8_9_middle)
        Me.tlpGT_machine_7_8_9_middle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_7_8_9_middle.ColumnCount = 4
        Me.tlpGT_machine_7_8_9_middle.RowCount = 1
        Me.tlpGT_machine_7_8_9_middle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_middle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_middle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_middle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_middle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpGT_machine_7_8_9_middle.Controls.Add(Me.lblGT_789_machine_8_description, 0, 0)
        Me.lblGT_789_machine_8_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT_789_machine_8_description.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblGT_789_machine_8_description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_7_8_9_middle.Controls.Add(Me.pbGT_789_machine_8, 1, 0)
        Me.pbGT_789_machine_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbGT_789_machine_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpGT_machine_7_8_9_middle.Controls.Add(Me.GroupBox8, 2, 0)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox8.Controls.Add(Me.lblMachine_789_machine_8_calc_value_1)
        Me.lblMachine_789_machine_8_calc_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_789_machine_8_calc_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_789_machine_8_calc_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_7_8_9_middle.Controls.Add(Me.GroupBox4, 3, 0)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Controls.Add(Me.lblMachine_789_machine_8_calc_value_2)
        Me.lblMachine_789_machine_8_calc_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_789_machine_8_calc_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_789_machine_8_calc_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_789_main.Controls.Add(Me.gbpGT_machine_7_8_9_machine_9, 0, 2)
        Me.gbpGT_machine_7_8_9_machine_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbpGT_machine_7_8_9_machine_9.Controls.Add(Me.tlpGT_machine_7_8_9_lower)
        Me.tlpGT_machine_7_8_9_lower.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGT_machine_7_8_9_lower.ColumnCount = 4
        Me.tlpGT_machine_7_8_9_lower.RowCount = 1
        Me.tlpGT_machine_7_8_9_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_lower.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tlpGT_machine_7_8_9_lower.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tlpGT_machine_7_8_9_lower.Controls.Add(Me.lblGT_789_machine_9_description, 0, 0)
        Me.lblGT_789_machine_9_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT_789_machine_9_description.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblGT_789_machine_9_description.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_7_8_9_lower.Controls.Add(Me.pbGT_789_machine_9, 1, 0)
        Me.pbGT_789_machine_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbGT_789_machine_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.tlpGT_machine_7_8_9_lower.Controls.Add(Me.GroupBox11, 2, 0)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox11.Controls.Add(Me.lblMachine_789_machine_9_calc_value_1)
        Me.lblMachine_789_machine_9_calc_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_789_machine_9_calc_value_1.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_789_machine_9_calc_value_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_7_8_9_lower.Controls.Add(Me.GroupBox10, 3, 0)
        Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox10.Controls.Add(Me.lblMachine_789_machine_9_calc_value_2)
        Me.lblMachine_789_machine_9_calc_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_789_machine_9_calc_value_2.Font = New System.Drawing.Font("Arial", 28!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_789_machine_9_calc_value_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tlpGT_machine_789_main.Controls.Add(Me.chart_running_24_hours_machine_789, 0, 3)
        Me.chart_running_24_hours_machine_789.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'tabpNP_overview
        '
        Me.tabpNP_overview.Controls.Add(Me.lblNPOverview_produced_today_header)
        Me.lblNPOverview_produced_today_header.Location = New System.Drawing.Point(260, 20)
        Me.lblNPOverview_produced_today_header.Size = New System.Drawing.Size(310, 50)
        Me.lblNPOverview_produced_today_header.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblNPOverview_produced_today_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpNP_overview.Controls.Add(Me.lblNPOverview_produced_yesterday_header)
        Me.lblNPOverview_produced_yesterday_header.Location = New System.Drawing.Point(590, 20)
        Me.lblNPOverview_produced_yesterday_header.Size = New System.Drawing.Size(310, 50)
        Me.lblNPOverview_produced_yesterday_header.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblNPOverview_produced_yesterday_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpNP_overview.Controls.Add(Me.lblNPOverview_best_day_produced_header)
        Me.lblNPOverview_best_day_produced_header.Location = New System.Drawing.Point(920, 20)
        Me.lblNPOverview_best_day_produced_header.Size = New System.Drawing.Size(310, 50)
        Me.lblNPOverview_best_day_produced_header.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblNPOverview_best_day_produced_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpNP_overview.Controls.Add(Me.lblNPOverview_this_year_produced_header)
        Me.lblNPOverview_this_year_produced_header.Location = New System.Drawing.Point(1250, 20)
        Me.lblNPOverview_this_year_produced_header.Size = New System.Drawing.Size(310, 50)
        Me.lblNPOverview_this_year_produced_header.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblNPOverview_this_year_produced_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabpNP_overview.Controls.Add(Me.lblNPOverview_produced_qty_header)
        Me.lblNPOverview_produced_qty_header.Location = New System.Drawing.Point(10, 80)
        Me.lblNPOverview_produced_qty_header.Size = New System.Drawing.Size(240, 110)
        Me.lblNPOverview_produced_qty_header.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblNPOverview_produced_qty_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_qty_today)
        Me.btnNPOverview_qty_today.Location = New System.Drawing.Point(260, 80)
        Me.btnNPOverview_qty_today.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_qty_today.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_qty_yesterday)
        Me.btnNPOverview_qty_yesterday.Location = New System.Drawing.Point(590, 80)
        Me.btnNPOverview_qty_yesterday.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_qty_yesterday.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_best_day_cycles)
        Me.btnNPOverview_best_day_cycles.Location = New System.Drawing.Point(920, 80)
        Me.btnNPOverview_best_day_cycles.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_best_day_cycles.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_this_year_qty)
        Me.btnNPOverview_this_year_qty.Location = New System.Drawing.Point(1250, 80)
        Me.btnNPOverview_this_year_qty.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_this_year_qty.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.lblNPOverview_runtime_today_runtime_header)
        Me.lblNPOverview_runtime_today_runtime_header.Location = New System.Drawing.Point(10, 210)
        Me.lblNPOverview_runtime_today_runtime_header.Size = New System.Drawing.Size(240, 110)
        Me.lblNPOverview_runtime_today_runtime_header.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblNPOverview_runtime_today_runtime_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_runtime_today)
        Me.btnNPOverview_runtime_today.Location = New System.Drawing.Point(260, 210)
        Me.btnNPOverview_runtime_today.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_runtime_today.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_runtime_yesterday)
        Me.btnNPOverview_runtime_yesterday.Location = New System.Drawing.Point(590, 210)
        Me.btnNPOverview_runtime_yesterday.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_runtime_yesterday.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_runtime_best_day)
        Me.btnNPOverview_runtime_best_day.Location = New System.Drawing.Point(920, 210)
        Me.btnNPOverview_runtime_best_day.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_runtime_best_day.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_runtime_this_year)
        Me.btnNPOverview_runtime_this_year.Location = New System.Drawing.Point(1250, 210)
        Me.btnNPOverview_runtime_this_year.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_runtime_this_year.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.lblNPOverview_counted_stops_header)
        Me.lblNPOverview_counted_stops_header.Location = New System.Drawing.Point(10, 340)
        Me.lblNPOverview_counted_stops_header.Size = New System.Drawing.Size(240, 110)
        Me.lblNPOverview_counted_stops_header.Font = New System.Drawing.Font("Arial", 20!, System.Drawing.FontStyle.Bold)
        Me.lblNPOverview_counted_stops_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tabpNP_overview.Controls.Add(Me.btnNPOverview_counted_stops)
        Me.btnNPOverview_counted_stops.Location = New System.Drawing.Point(260, 340)
        Me.btnNPOverview_counted_stops.Size = New System.Drawing.Size(310, 110)
        Me.btnNPOverview_counted_stops.Font = New System.Drawing.Font("Arial", 36!, System.Drawing.FontStyle.Bold)
        Me.tabpNP_overview.Controls.Add(Me.ccRolling_24_hours_small)
        Me.ccRolling_24_hours_small.Location = New System.Drawing.Point(10, 470)
        Me.ccRolling_24_hours_small.Size = New System.Drawing.Size(1560, 400)
        Me.tabpNP_overview.Controls.Add(Me.pbNPOverview_backdrop)
        Me.pbNPOverview_backdrop.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'frmAttention
        '
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.last_screen_update)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Name = "frmAttention"
        Me.tabAttention.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
