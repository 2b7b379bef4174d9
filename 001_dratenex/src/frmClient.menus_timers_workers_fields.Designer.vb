Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tsmiOverview_scrap_add As ToolStripMenuItem
    Friend WithEvents btnRefresh_overview As Button
    Friend WithEvents gbxMachine_calendar As GroupBox
    Friend WithEvents btnMachine_calendar_change As Button
    Friend WithEvents cmbMachine_calendar As ComboBox
    Friend WithEvents lblMachine_calendar As Label
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents tsmiOverview_settings As ToolStripMenuItem
    Friend WithEvents tssOwn_overview As ToolStripSeparator
    Friend WithEvents tsmiOwn_overview As ToolStripMenuItem
    Friend WithEvents tsmiAdd_own_overview As ToolStripMenuItem
    Friend WithEvents tsmiChange_log As ToolStripMenuItem
    Friend WithEvents tsmiFile_settings As ToolStripMenuItem
    Friend WithEvents tsmiFile_settings_skins As ToolStripMenuItem
    Friend WithEvents tsmiOwn_pivot_graph As ToolStripMenuItem
    Friend WithEvents tsmiOwn_pivot_graph_add As ToolStripMenuItem
    Friend WithEvents tsmiActivities_my_machines As ToolStripMenuItem
    Friend WithEvents bgwGet_system_messages As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrGet_system_messages As Timer
    Friend WithEvents bgwCheck_software_update As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrCheck_software_update As Timer
    Friend WithEvents tmrSign_in As Timer
    Friend WithEvents bgwSign_in As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwShow_internal_activity_warning As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrShow_internal_activity_warning As Timer
    Friend WithEvents ssMgr As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents tabpPlanned_order_text As TabPage
    Friend WithEvents gbData As GroupBox
    Friend WithEvents gbPlanned_order_header As GroupBox
    Friend WithEvents pbPlanned_order_header As PictureBox
    Friend WithEvents lblPlanned_order_text_header As Label

    Friend WithEvents bgwLoad_users As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_company_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_stopreason_array As System.ComponentModel.BackgroundWorker

    Friend WithEvents bgwLoad_overview As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_other As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsmiErp_reporting As ToolStripMenuItem
    Friend WithEvents tsmiErp_reporting_bad_reporting As ToolStripMenuItem
    Friend WithEvents bgwReports As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsmiSqlHelp_sep As ToolStripSeparator
    Friend WithEvents tsmiSqlHelp As ToolStripMenuItem
    Friend WithEvents tsmiReport_settings As ToolStripMenuItem
    Friend WithEvents tabpReport_settings As TabPage
    Friend WithEvents tmrDelete_log_files As Timer
    Friend WithEvents tsmiPower_bi As ToolStripMenuItem

    Friend WithEvents tsmiAdmin_tool_menu As ToolStripMenuItem
End Class
