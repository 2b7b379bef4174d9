Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents imgStatus8 As Panel
    Friend WithEvents imgC_time8 As Panel
    Friend WithEvents lblStop_reason8 As Label
    Friend WithEvents lblMachine_percent8 As Label
    Friend WithEvents percent_bar8 As ProgressBar
    Friend WithEvents lblMachine8 As Label
    Friend WithEvents dep_ov_panel7 As Panel
    Friend WithEvents lblStop_time7 As Label
    Friend WithEvents lblC_time7 As Label
    Friend WithEvents imgStatus7 As Panel
    Friend WithEvents imgC_time7 As Panel
    Friend WithEvents lblStop_reason7 As Label
    Friend WithEvents lblMachine_percent7 As Label
    Friend WithEvents percent_bar7 As ProgressBar
    Friend WithEvents lblMachine7 As Label
    Friend WithEvents dep_ov_panel6 As Panel
    Friend WithEvents lblStop_time6 As Label
    Friend WithEvents lblC_time6 As Label
    Friend WithEvents imgStatus6 As Panel
    Friend WithEvents imgC_time6 As Panel
    Friend WithEvents lblStop_reason6 As Label
    Friend WithEvents lblMachine_percent6 As Label
    Friend WithEvents percent_bar6 As ProgressBar
    Friend WithEvents lblMachine6 As Label
    Friend WithEvents dep_ov_panel5 As Panel
    Friend WithEvents lblStop_time5 As Label
    Friend WithEvents lblC_time5 As Label
    Friend WithEvents imgStatus5 As Panel
    Friend WithEvents imgC_time5 As Panel
    Friend WithEvents lblStop_reason5 As Label
    Friend WithEvents lblMachine_percent5 As Label
    Friend WithEvents percent_bar5 As ProgressBar
    Friend WithEvents lblMachine5 As Label
    Friend WithEvents dep_ov_panel4 As Panel
    Friend WithEvents lblStop_time4 As Label
    Friend WithEvents lblC_time4 As Label
    Friend WithEvents imgStatus4 As Panel
    Friend WithEvents imgC_time4 As Panel
    Friend WithEvents lblStop_reason4 As Label
    Friend WithEvents lblMachine_percent4 As Label
    Friend WithEvents percent_bar4 As ProgressBar
    Friend WithEvents lblMachine4 As Label
    Friend WithEvents dep_ov_panel3 As Panel
    Friend WithEvents lblStop_time3 As Label

End Class
