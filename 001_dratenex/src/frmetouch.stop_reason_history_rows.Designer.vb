Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents pnlStop_reason6 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason6 As Label
    Friend WithEvents lblStop_reason_hst_time6 As Label
    Friend WithEvents lblStop_reason_hst_stopp6 As Label
    Friend WithEvents lblStop_reason_hst_start6 As Label
    Friend WithEvents pnlStop_reason5 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason5 As Label
    Friend WithEvents lblStop_reason_hst_time5 As Label
    Friend WithEvents lblStop_reason_hst_stopp5 As Label
    Friend WithEvents lblStop_reason_hst_start5 As Label
    Friend WithEvents pnlStop_reason4 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason4 As Label
    Friend WithEvents lblStop_reason_hst_time4 As Label
    Friend WithEvents lblStop_reason_hst_stopp4 As Label
    Friend WithEvents lblStop_reason_hst_start4 As Label
    Friend WithEvents pnlStop_reason3 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason3 As Label
    Friend WithEvents lblStop_reason_hst_time3 As Label
    Friend WithEvents lblStop_reason_hst_stopp3 As Label
    Friend WithEvents lblStop_reason_hst_start3 As Label
    Friend WithEvents pnlStop_reason2 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason2 As Label
    Friend WithEvents lblStop_reason_hst_time2 As Label
    Friend WithEvents lblStop_reason_hst_stopp2 As Label
    Friend WithEvents lblStop_reason_hst_start2 As Label
    Friend WithEvents pnlStop_reason1 As Panel
    Friend WithEvents lblStop_reason_hst_stop_reason1 As Label
    Friend WithEvents lblStop_reason_hst_time1 As Label
    Friend WithEvents lblStop_reason_hst_stopp1 As Label
    Friend WithEvents lblStop_reason_hst_start1 As Label
    Friend WithEvents gpbStop_reason_history As GroupBox
    Friend WithEvents lblStop_hst_reason As Label
    Friend WithEvents lblStop_hst_time3 As Label
    Friend WithEvents lblStop_hst_time2 As Label
    Friend WithEvents lblStop_hst_time1 As Label
End Class
