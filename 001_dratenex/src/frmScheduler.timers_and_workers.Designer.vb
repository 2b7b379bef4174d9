Partial Class frmScheduler
    Inherits System.Windows.Forms.Form

    Friend WithEvents tmrSystem_messages As Timer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnToggle_central As Button
    Friend WithEvents btnConfigure_mail As Button
    Friend WithEvents lblTime As Label
    Friend WithEvents tmrClock As Timer
    Friend WithEvents cbxDebug_log As CheckBox
    Friend WithEvents bgwRemove_logg_files As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrRemove_logg_files As System.Windows.Forms.Timer
    Friend WithEvents bgwRemove_expired_schedules As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrRemove_expired_schedules As System.Windows.Forms.Timer
    Friend WithEvents bgwHeart_beat As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrHeart_beat As System.Windows.Forms.Timer
    Friend WithEvents tmrReinitialize_global_parameters As Timer
    Friend WithEvents bgwExecute_sql_queue As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrExecute_sql_queue As System.Windows.Forms.Timer
    Friend WithEvents bgwAutomatic_stop_reasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrAutomatic_stop_reasons As System.Windows.Forms.Timer
    Friend WithEvents bgwPerformance_calculations As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrPerformance_calculation As System.Windows.Forms.Timer
    Friend WithEvents btnCalculate_performance As System.Windows.Forms.Button
    Friend WithEvents bgwSynchronize_production_settings As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrSynchronize_production_settings As Timer
    Friend WithEvents bgwVerify_files_i_a As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrVerify_files_i_a As Timer
    Friend WithEvents tmrUpdate_tools_from_Monitor As Timer
    Friend WithEvents bgwUpdate_tools_from_monitor As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrUpdate_warehouselocation_from_monitor As Timer
    Friend WithEvents bgwUpdate_warehouse_location_from_monitor As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrSF265StartWorkOrderFromQPS As Timer
    Friend WithEvents tmrDelete_log_files As Timer
    Friend WithEvents tmrSF274_tool_check As Timer
    Friend WithEvents bgwSF274_tool_check As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrCalculate_planned_and_possible_production_today As Timer
    Friend WithEvents bgwCalculate_planned_and_possible_production_today As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrEscalation As Timer
    Friend WithEvents bgwEscalation As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwApply_default_production_settings_on_parts As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrApply_default_production_settings_on_parts As Timer
End Class
