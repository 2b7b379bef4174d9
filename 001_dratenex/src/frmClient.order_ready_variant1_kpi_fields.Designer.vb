Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clause in the class attaches
    ''' through the field. Assigning a different control to a field moves its handlers from the old
    ''' control to the new one, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents lblMachine_s_order_ready_pager_id As Label
    Friend WithEvents lblMachine_s_order_ready_pager_group As Label
    Friend WithEvents txtMachine_s_order_ready_email As TextBox
    Friend WithEvents lblMachine_s_order_ready_email As Label
    Friend WithEvents txtMachine_s_order_ready_sms As TextBox
    Friend WithEvents lblMachine_s_order_ready_sms As Label
    Friend WithEvents cbxMachine_s_order_ready_on_off As CheckBox
    Friend WithEvents txtMachine_s_order_ready_min As TextBox
    Friend WithEvents lblMachine_s_order_ready_min As Label
    Friend WithEvents tsmiHelp_help As ToolStripMenuItem
    Friend WithEvents tsmiHelp_help_sep As ToolStripSeparator
    Friend WithEvents cmbWork_order_document_group_head As ComboBox
    Friend WithEvents lblWork_order_document_group_head As Label
    Friend WithEvents cmbWork_order_quality_interval_head As ComboBox
    Friend WithEvents lblWork_order_quality_interval_head As Label
    Friend WithEvents pnlOverview_variant1_KPI_head2 As Panel
    Friend WithEvents lblOverview_variant1_KPI_pic_head2 As Label
    Friend WithEvents lblOverview_variant1_KPI_description_head2 As Label
    Friend WithEvents pnlOverview_variant1_KPI8 As Panel
    Friend WithEvents picOverview_variant1_KPI8 As PictureBox
    Friend WithEvents lblOverview_variant1_KPI_description8 As Label
    Friend WithEvents pnlOverview_variant1_KPI7 As Panel
    Friend WithEvents picOverview_variant1_KPI7 As PictureBox
    Friend WithEvents lblOverview_variant1_KPI_description7 As Label
    Friend WithEvents pnlOverview_variant1_KPI6 As Panel
    Friend WithEvents picOverview_variant1_KPI6 As PictureBox
    Friend WithEvents lblOverview_variant1_KPI_description6 As Label
    Friend WithEvents pnlOverview_variant1_KPI5 As Panel
    Friend WithEvents picOverview_variant1_KPI5 As PictureBox
    Friend WithEvents lblOverview_variant1_KPI_description5 As Label
    Friend WithEvents tsmiTools_fensavo_ex_admin As ToolStripMenuItem
    Friend WithEvents tsmiTools_fensavo_ex_sep As ToolStripSeparator
    Friend WithEvents cbxProxy_settings_expect100continue As CheckBox
    Friend WithEvents lblProxy_settings_expect100continue As Label
    Friend WithEvents tsmiHelp_long_distance_support As ToolStripMenuItem
    Friend WithEvents tsmiHelp_long_distance_support_sep As ToolStripSeparator
    Friend WithEvents lblMessage2 As Label
    Friend WithEvents tsmiView_site As ToolStripMenuItem
    Friend WithEvents btnStatistics_stop_reason_pdf As Button
    Friend WithEvents btnStatistics_stop_reason_machine_pdf As Button
    Friend WithEvents btnStatistics_machine_eff_pdf2 As Button
    Friend WithEvents btnStatistics_machine_eff_pdf As Button
    Friend WithEvents tsmiOverview_priority As ToolStripMenuItem
    ''' <summary>
    ''' A ToolTip is a component rather than a control, so it belongs to no Controls collection. It
    ''' shows text only for controls that have been given text through SetToolTip.
    ''' </summary>
    Friend WithEvents ttpOverview_dep_orders As ToolTip
    Friend WithEvents lblWork_order_details_setup_time_setup_note_head As Label
    Friend WithEvents lblWork_order_details_setup_time_setup_note As Label
    Friend WithEvents lblWork_order_details_setup_time_setup_type_head As Label
    Friend WithEvents lblWork_order_details_setup_time_setup_type As Label
    Friend WithEvents lblWork_order_details_setup_time_emp_end_wo_head As Label
    Friend WithEvents lblWork_order_details_setup_time_emp_end_wo As Label
    Friend WithEvents lblWork_order_details_setup_time_first_piece_time_head As Label
    Friend WithEvents lblWork_order_details_setup_time_first_piece_time As Label
    Friend WithEvents lblWork_order_details_setup_time_emp_start_wo_head As Label
    Friend WithEvents lblWork_order_details_setup_time_emp_start_wo As Label
    Friend WithEvents gpbWork_order_details_tool As GroupBox
    Friend WithEvents lblWork_order_details_mother_tool_id As Label
    Friend WithEvents lblWork_order_details_mother_tool_id_head As Label
End Class
