Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pnlStop_reason11 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason11 As Label
    Friend WithEvents lblStop_reason_hst_time11 As Label
    Friend WithEvents lblStop_reason_hst_stopp11 As Label
    Friend WithEvents lblStop_reason_hst_start11 As Label
    Friend WithEvents pnlStop_reason14 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason14 As Label
    Friend WithEvents lblStop_reason_hst_time14 As Label
    Friend WithEvents lblStop_reason_hst_stopp14 As Label
    Friend WithEvents lblStop_reason_hst_start14 As Label
    Friend WithEvents btnStat_stop_reason_today As Button
    Friend WithEvents btnStat_stop_reason_365 As Button
    Friend WithEvents btnStat_stop_reason_90 As Button
    Friend WithEvents btnStat_stop_reason_30 As Button
    Friend WithEvents btnStat_stop_reason_7d As Button
    Friend WithEvents btnStat_stop_reason_24h As Button
    Friend WithEvents btnStat_stop_reason_60 As Button
    Friend WithEvents btnStat_stop_reason_order As Button
    Friend WithEvents gpbOrder_machine_eff As GroupBox
    Friend WithEvents gbpDepartment As GroupBox
    Friend WithEvents gbpMachine_id As GroupBox
    Friend WithEvents btnMachine_s As Button
    Friend WithEvents btnMachine_suo As Button
    Friend WithEvents btnMachine_running As Button
    Friend WithEvents m_status_sign As Button
    Friend WithEvents gpbOrder_ready As GroupBox
    Friend WithEvents lbl_calc_order_ready As Label
    Friend WithEvents gpbOrder_rest_time As GroupBox
    Friend WithEvents lbl_rem_time_order As Label
    Friend WithEvents gpbOrder_suo As GroupBox
    Friend WithEvents lblSuo As Label
    Friend WithEvents gpbOrder_stop_today As GroupBox
    Friend WithEvents lbl_stop_today As Label
    Friend WithEvents gpbOrder_prod_order As GroupBox
    Friend WithEvents lbl_prod_qty_order As Label
    Friend WithEvents gpbOrder_real_ctime As GroupBox
End Class
