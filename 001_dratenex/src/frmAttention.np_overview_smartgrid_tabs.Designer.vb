Partial Class frmAttention
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachine_1_to_4_machine_2_stat_value_1 As System.Windows.Forms.Label
    Friend WithEvents chartRunning24_1_to_4 As dotnetCHARTING.WinForms.Chart
    Friend WithEvents tlpMachine_1_to_4_machine_1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMachine_1_4_machine_description_1 As System.Windows.Forms.Label
    Friend WithEvents pbMachine_1_to_4_machine_1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachine_1_to_4_machine_1_stat_value_2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachine_1_to_4_machine_1_stat_value_3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMachine_1_to_4_machine_1_stat_value_1 As System.Windows.Forms.Label
    Friend WithEvents tlpDynamic1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDynamic2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tabpNP_overview As System.Windows.Forms.TabPage
    Friend WithEvents chNPOverview_chart As dotnetCHARTING.WinForms.Chart
    Friend WithEvents pbNPOverview_backdrop As System.Windows.Forms.PictureBox
    Friend WithEvents tabpRunning_24_hours_backdrop As System.Windows.Forms.TabPage
    Friend WithEvents ccRolling_24_hours_qty As DevExpress.XtraCharts.ChartControl
    Friend WithEvents ccRolling_24_hours_small As DevExpress.XtraCharts.ChartControl
    Friend WithEvents tabpSmartgrid As System.Windows.Forms.TabPage
End Class
