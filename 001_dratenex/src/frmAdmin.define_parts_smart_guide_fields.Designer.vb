Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents lstMachine_having_stopreasons_available_stopreasons As ListBox
    Friend WithEvents lblMachine_having_stopreasons_available_machines_header As Label
    Friend WithEvents lblMachine_having_stopreasons_available_stopreasons_header As Label
    Friend WithEvents lstMachine_having_stopreasons_cancel As Button
    Friend WithEvents lstMachine_having_stopreasons_update As Button
    Friend WithEvents cbxAdmin_machines_active_machine_value As CheckBox
    Friend WithEvents lblAdmin_machines_active_machine As Label
    Friend WithEvents tsmiMachine_specific_stopreasons As ToolStripMenuItem
    Friend WithEvents cbxAvailable_stop_reasons_machine_id As ComboBox
    Friend WithEvents lblAvailable_stop_reasons_machine_id As Label
    Friend WithEvents tsmiMachinespecific_stopreason_SMI_machines_having_stopreason As ToolStripMenuItem
    Friend WithEvents tsmiMachinespecific_stopreason_SMI_stopreasons_at_machine As ToolStripMenuItem
    Friend WithEvents tsmiMachinespecific_stopreason_SMI_machine_specific_stopreasons As ToolStripMenuItem
    Friend WithEvents cbxStopreasons_at_machine_stopreasons As ComboBox
    Friend WithEvents cbxMachine_having_stopreason_machines As ComboBox
    Friend WithEvents tssepAttention_smartgrid As ToolStripSeparator
    Friend WithEvents tsmiAttention_smartgrid As ToolStripMenuItem
    Friend WithEvents tabpDefine_parts_header As TabControl
    Friend WithEvents tabpDefine_parts_subpage_1 As TabPage
    Friend WithEvents tabpDefine_parts_subpage_2 As TabPage
    Friend WithEvents txtDefine_parts_partinfo_10 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_10 As Label
    Friend WithEvents txtDefine_parts_partinfo_9 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_9 As Label
    Friend WithEvents txtDefine_parts_partinfo_8 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_8 As Label
    Friend WithEvents txtDefine_parts_partinfo_7 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_7 As Label
    Friend WithEvents txtDefine_parts_partinfo_6 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_6 As Label
    Friend WithEvents txtDefine_parts_partinfo_5 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_5 As Label
    Friend WithEvents txtDefine_parts_partinfo_4 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_4 As Label
    Friend WithEvents txtDefine_parts_partinfo_3 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_3 As Label
    Friend WithEvents txtDefine_parts_partinfo_2 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_2 As Label
    Friend WithEvents txtDefine_parts_partinfo_1 As TextBox
    Friend WithEvents lblDefine_parts_partinfo_1 As Label
    Friend WithEvents tsmiSmart_guide As ToolStripMenuItem
    Friend WithEvents tsmiSmart_guide_OPC_items As ToolStripMenuItem
    Friend WithEvents tsmiSmart_guide_Instructions As ToolStripMenuItem
    Friend WithEvents tsmiSmart_guide_parts As ToolStripMenuItem
    Friend WithEvents tabpSmart_guide_instructions As TabPage
    Friend WithEvents tabpSmart_guide_opc_items As TabPage
    Friend WithEvents tabpSmart_guide_parts As TabPage
    Friend WithEvents tsmiBasic_SQL_query_admin As ToolStripMenuItem
    Friend WithEvents tabpStop_reason_machines As TabPage
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents cbxStop_reason_machines As ComboBox
    Friend WithEvents lblStop_reason As Label

End Class
