Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets handlers in this partial class attach with Handles clauses. Assigning
    ''' another control to one of these fields moves those handlers to it, and setting it to
    ''' Nothing detaches them. Friend means any code in the assembly can do either.
    ''' </summary>
    Friend WithEvents tsbtnParts_details2_scrap_chart As ToolStripButton
    Friend WithEvents tsbtnParts_details2_scrap_chart_percent As ToolStripButton
    Friend WithEvents tsbtnParts_details2_process_details As ToolStripButton
    ''' <summary>
    ''' These two are ToolStripMenuItem, not ToolStripButton, so code that casts them, or an
    ''' event sender from them, to ToolStripButton fails for these.
    ''' </summary>
    Friend WithEvents tsmiLive_data_log As ToolStripMenuItem
    Friend WithEvents tsmiLive_data_log_without_machine As ToolStripMenuItem
    Friend WithEvents tsbtnInternal_activity_summary As ToolStripButton
    Friend WithEvents tsbtnProd_order As ToolStripButton
    Friend WithEvents tsbtnProd_order_list As ToolStripButton
    Friend WithEvents tsbtnStop_reason_update As ToolStripButton
    Friend WithEvents tsbtnStop_reason2_update As ToolStripButton
    Friend WithEvents tsbtnMachine_settings As ToolStripButton
    Friend WithEvents tsbtnMachine_property_settings As ToolStripButton
    Friend WithEvents tsbtnPart_property_settings As ToolStripButton
    Friend WithEvents tsbtnHistory_per_hour As ToolStripButton
    Friend WithEvents tsbtnUpdate_transaction As ToolStripButton
    Friend WithEvents tsbtnGPH_overview As ToolStripButton
    Friend WithEvents tsbtnCavity_reduction As ToolStripButton
    Friend WithEvents tsbtnCavity_reduction2 As ToolStripButton
    Friend WithEvents tsbtnCavity_history As ToolStripButton
    Friend WithEvents tsbtnCavity_history_print As ToolStripButton
    Friend WithEvents tsbtnCavity_print As ToolStripButton
    Friend WithEvents tsbtnWork_order As ToolStripButton
    Friend WithEvents tsbtnConsumption_tool As ToolStripButton
    Friend WithEvents tsbtnScrap As ToolStripButton
    Friend WithEvents tsbtnKPI As ToolStripButton
    Friend WithEvents tsbtnLog_book As ToolStripButton
    Friend WithEvents tsbtnDocument_viewer As ToolStripButton
    Friend WithEvents tsbtnArticle_query As ToolStripButton
    Friend WithEvents tsbtnScrap_difference_batch As ToolStripButton
    Friend WithEvents tsbtnParts As ToolStripButton
    Friend WithEvents tsbtnMachine_eff_parts_order As ToolStripButton
    Friend WithEvents tsbtnStop_reason_stat_parts_order As ToolStripButton

    Friend WithEvents tsbtnStop_reason_stat_parts_all As ToolStripButton
    Friend WithEvents tsbtnWork_order_details As ToolStripButton
    Friend WithEvents tsbtnWork_order_edit_run As ToolStripButton
    Friend WithEvents tsbtnWork_order_edit_date As ToolStripButton
    Friend WithEvents tsbtnCreate_work_order As ToolStripButton
    Friend WithEvents tsbtnStart_work_order As ToolStripButton
    Friend WithEvents tsbtnStop_work_order As ToolStripButton
    Friend WithEvents tsbtnEdit_work_order As ToolStripButton
End Class
