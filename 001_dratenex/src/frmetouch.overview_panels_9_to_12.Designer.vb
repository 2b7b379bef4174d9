Imports DevExpress.XtraEditors

Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents imgC_time1 As Panel
    Friend WithEvents lblStop_reason1 As Label
    Friend WithEvents cycles1 As Label
    Friend WithEvents lblMachine_percent1 As Label
    Friend WithEvents percent_bar1 As ProgressBar
    Friend WithEvents lblMachine1 As Label
    Friend WithEvents dep_ov_panel12 As Panel
    Friend WithEvents lblStop_time12 As Label
    Friend WithEvents lblC_time12 As Label
    Friend WithEvents imgStatus12 As Panel
    Friend WithEvents imgC_time12 As Panel
    Friend WithEvents lblStop_reason12 As Label
    Friend WithEvents lblMachine_percent12 As Label
    Friend WithEvents percent_bar12 As ProgressBar
    Friend WithEvents lblMachine12 As Label
    Friend WithEvents dep_ov_panel11 As Panel
    Friend WithEvents lblStop_time11 As Label
    Friend WithEvents lblC_time11 As Label
    Friend WithEvents imgStatus11 As Panel
    Friend WithEvents imgC_time11 As Panel
    Friend WithEvents lblStop_reason11 As Label
    Friend WithEvents lblMachine_percent11 As Label
    Friend WithEvents percent_bar11 As ProgressBar
    Friend WithEvents lblMachine11 As Label
    Friend WithEvents dep_ov_panel10 As Panel
    Friend WithEvents lblStop_time10 As Label
    Friend WithEvents lblC_time10 As Label
    Friend WithEvents imgStatus10 As Panel
    Friend WithEvents imgC_time10 As Panel
    Friend WithEvents lblStop_reason10 As Label
    Friend WithEvents lblMachine_percent10 As Label
    Friend WithEvents percent_bar10 As ProgressBar
    Friend WithEvents lblMachine10 As Label
    Friend WithEvents dep_ov_panel9 As Panel
    Friend WithEvents lblStop_time9 As Label
    Friend WithEvents lblC_time9 As Label
    Friend WithEvents imgStatus9 As Panel
    Friend WithEvents imgC_time9 As Panel
    Friend WithEvents lblStop_reason9 As Label
    Friend WithEvents lblMachine_percent9 As Label
    Friend WithEvents percent_bar9 As ProgressBar
    Friend WithEvents lblMachine9 As Label
    Friend WithEvents dep_ov_panel8 As Panel
    Friend WithEvents lblStop_time8 As Label
    Friend WithEvents lblC_time8 As Label

End Class
