Imports dotnetCHARTING
Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents statistics_menu_OEE_10_week As ToolStripMenuItem
    Friend WithEvents tabpOEE As TabPage
    Friend WithEvents btnOEE_print As Button
    Friend WithEvents btnOEE_5w As Button
    Friend WithEvents chOEE As dotnetCHARTING.WinForms.Chart
    Friend WithEvents gpbOEE_head As GroupBox
    Friend WithEvents picOEE As PictureBox
    Friend WithEvents lblOEE As Label
    Friend WithEvents btnOEE_50w As Button
    Friend WithEvents btnOEE_30w As Button
    Friend WithEvents btnOEE_20w As Button
    Friend WithEvents btnOEE_10w As Button
    Friend WithEvents document_menu As ToolStripButton
    Friend WithEvents document_sep As ToolStripSeparator
    Friend WithEvents lblConsumption_tool_10_search_head As Label
    Friend WithEvents tabpDocument As TabPage
    Friend WithEvents gpbDocument_viewer_head As GroupBox
    Friend WithEvents picDocument_viewer As PictureBox
    Friend WithEvents lblDocument_viewer_head As Label
    Friend WithEvents gpbDocument_viewer As GroupBox
    Friend WithEvents lblDocument_viewer As Label
    Friend WithEvents btnDocument_viewer_cancel As Button
    Friend WithEvents btnDocument_viewer As Button
    Friend WithEvents lblPlan_rapp4 As Label
    Friend WithEvents imgOrder_pl_material4 As Panel
    Friend WithEvents lblPlan_op4 As Label
    Friend WithEvents p_planqty_4 As Label
    Friend WithEvents p_porder_4 As Label
    Friend WithEvents p_partno_4 As Label
    Friend WithEvents lblPlan_goods4 As Label
    Friend WithEvents p_plan_start_4 As Label
    Friend WithEvents pnlManual_machine As Panel
    Friend WithEvents btnManual_machine_stop_time As Button
    Friend WithEvents btnManual_machine_run_time As Button
    Friend WithEvents btnManual_machine_add As Button
    Friend WithEvents tmrManual_machine As Timer
    Friend WithEvents tabpBatch As TabPage
    Friend WithEvents gpbBatch As GroupBox
    Friend WithEvents btnBatch_save As Button
    Friend WithEvents btnBatch_cancel As Button
    Friend WithEvents btnBatch_dot As Button
    Friend WithEvents btnBatch_minus As Button
    Friend WithEvents btnBatch_divide As Button
    Friend WithEvents lblBatch_batch_no As Label
    Friend WithEvents btnBatch_backspace As Button
    Friend WithEvents btnBatch_ae As Button
    Friend WithEvents btnBatch_space As Button
    Friend WithEvents btnBatch_m As Button
    Friend WithEvents btnBatch_n As Button
    Friend WithEvents btnBatch_b As Button
    Friend WithEvents btnBatch_v As Button
End Class
