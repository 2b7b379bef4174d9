Partial Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tlpStopreason_history_row_12 As TableLayoutPanel
    Friend WithEvents tlpStopreason_history_row_11 As TableLayoutPanel
    Friend WithEvents tlpStopreason_history_row_10 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_11 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_10 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_9 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_8 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_7 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_6 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_5 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_4 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_3 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_2 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_1 As TableLayoutPanel
    Friend WithEvents tlpOverview_row_12 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel11 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel14 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel21 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel22 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel23 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel24 As TableLayoutPanel
    Friend WithEvents tlpMaterial As TableLayoutPanel
    Friend WithEvents TableLayoutPanel25 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel26 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel27 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel28 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel29 As TableLayoutPanel
    Friend WithEvents tlpPlanned_order_heading As TableLayoutPanel
    Friend WithEvents TableLayoutPanel30 As TableLayoutPanel
    Friend WithEvents tlpPlanned_order_row_5 As TableLayoutPanel
    Friend WithEvents tlpPlanned_order_row_4 As TableLayoutPanel
    Friend WithEvents tlpPlanned_order_row_3 As TableLayoutPanel
    Friend WithEvents tlpPlanned_order_row_2 As TableLayoutPanel
    Friend WithEvents tlpPlanned_order_row_1 As TableLayoutPanel
    Friend WithEvents tlpRunning_order_header As TableLayoutPanel
    Friend WithEvents tlpRunning_orders_row_2 As TableLayoutPanel
    Friend WithEvents tlpRunning_orders_row_1 As TableLayoutPanel
    Friend WithEvents tlpProduction_order_header_2 As TableLayoutPanel
    Friend WithEvents tlpProduction_order_header_1 As TableLayoutPanel
    Friend WithEvents tsbtnSF98 As ToolStripButton
    Friend WithEvents tsbtnSF98_sep As ToolStripSeparator
    Friend WithEvents tabpSF99_planned_orders As TabPage
    Friend WithEvents btnSF99_report_scrap As Button
    Friend WithEvents btnSF99_column_settings As Button
    Friend WithEvents gpbSF99_planned_orders_header As GroupBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents pbSF99_planned_order_header_pic As PictureBox
    Friend WithEvents lblSF99_planned_orders_header As Label
    Friend WithEvents btnSF99_reload_planned_orders As Button
    Friend WithEvents btnSF99_scroll_bottom As Button


End Class
