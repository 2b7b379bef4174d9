Partial Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblStatus_text As System.Windows.Forms.Label
    Friend WithEvents gbxLogging As System.Windows.Forms.GroupBox
    Friend WithEvents tbLogg_level As System.Windows.Forms.TrackBar
    Friend WithEvents tmrStart_copy_to_fensavo As System.Windows.Forms.Timer
    Friend WithEvents tmrGet_process_value_limits As System.Windows.Forms.Timer
    Friend WithEvents bgwGet_process_value_limits As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwWrite_from_opc_queue As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrStart_bgwWrite_from_opc_queue As System.Windows.Forms.Timer

    Friend WithEvents gbxOPC_queue As System.Windows.Forms.GroupBox
    Friend WithEvents cbxSql_queue_active As System.Windows.Forms.CheckBox
    Friend WithEvents cbxOpc_queue_active As System.Windows.Forms.CheckBox
    Friend WithEvents pbSql_queue_high As System.Windows.Forms.ProgressBar
    Friend WithEvents pbOpc_queue As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSql_queue_high As System.Windows.Forms.Label
    Friend WithEvents bgwWrite_from_sql_queue As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrStart_bgwWrite_from_sql_queue As System.Windows.Forms.Timer
    Friend WithEvents pbSql_queue_low As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSql_queue_low As System.Windows.Forms.Label
    Friend WithEvents lblOpc_write_queue_size As System.Windows.Forms.Label
    Friend WithEvents gbxSql_queue As System.Windows.Forms.GroupBox
    Friend WithEvents bgwCalculate_cpk_value As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrCalculate_cpk_value As System.Windows.Forms.Timer
    Friend WithEvents tmrRefresh_progress_bars As System.Windows.Forms.Timer
    Friend WithEvents tmrStart_bgwWrite_from_logg_queue As System.Windows.Forms.Timer
    Friend WithEvents bgwWrite_from_logg_queue As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbLogg_write_queue As System.Windows.Forms.ProgressBar
    Friend WithEvents cbxLogg_write_queue As System.Windows.Forms.CheckBox
    Friend WithEvents tmrCheck_status As System.Windows.Forms.Timer
    Friend WithEvents bgwCheck_status As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwStart_message As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrStart_message As System.Windows.Forms.Timer
    Friend WithEvents lblLatest_subscription As System.Windows.Forms.Label
    Friend WithEvents lblLatest_subscription_time As System.Windows.Forms.Label
    Friend WithEvents tmrUpdate_latest_subscription_text As System.Windows.Forms.Timer
    Friend WithEvents bgwZumbach_test As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrZumbach_test As System.Windows.Forms.Timer
    Friend WithEvents bgwSearch_opc_write As System.ComponentModel.BackgroundWorker
    Friend WithEvents bwLogg_three_hundred As System.ComponentModel.BackgroundWorker
    Friend WithEvents bwLogg_six_hundred As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrLogg_three_hundred As System.Windows.Forms.Timer
    Friend WithEvents tmrLogg_six_hundred As System.Windows.Forms.Timer
    Friend WithEvents cbxLogg_modules As System.Windows.Forms.CheckBox
    Friend WithEvents bgwWrite_from_ws_queue As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrStart_bgwWrite_from_ws_queue As System.Windows.Forms.Timer
End Class
