Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Controls"

    ''' <summary>
    ''' Controls are Friend WithEvents fields so Handles clauses in this class can bind to their
    ''' events and code in the same assembly can reach them. Renaming a field breaks every Handles
    ''' clause and reference that uses the old name.
    ''' </summary>
    Friend WithEvents txtConsumption_tool_combination_part_no As TextBox
    Friend WithEvents lblConsumption_tool_combination_part_no As Label
    Friend WithEvents btnConsumption_tool_combination_update As Button
    Friend WithEvents btnConsumption_tool_combination_edit As Button
    Friend WithEvents btnConsumption_tool_combination_delete As Button
    Friend WithEvents btnConsumption_tool_combination_save As Button
    Friend WithEvents btnConsumption_tool_combination_cancel As Button
    Friend WithEvents txtConsumption_tool_combination_base_holder As TextBox
    Friend WithEvents lblConsumption_tool_combination_base_holder As Label
    Friend WithEvents txtConsumption_tool_combination_steel_holder As TextBox
    Friend WithEvents lblConsumption_tool_combination_steel_holder As Label
    Friend WithEvents txtConsumption_tool_combination_tool_1 As TextBox
    Friend WithEvents lblConsumption_tool_combination_tool_1 As Label
    Friend WithEvents txtConsumption_tool_combination_note As TextBox
    Friend WithEvents lblConsumption_tool_combination_note As Label
    Friend WithEvents txtConsumption_tool_combination_intervall As TextBox
    Friend WithEvents lblConsumption_tool_combination_intervall As Label
    Friend WithEvents tsmiConsumption_tool_combination As ToolStripMenuItem
    ''' <summary>
    ''' The consumption records are kept per machine, and this combo box picks the machine.
    ''' </summary>
    Friend WithEvents cmbConsumption_tool_combination_machine_id As ComboBox
    Friend WithEvents cbxeTouch_menu_part_question As CheckBox
    Friend WithEvents lbleTouch_menu_part_question As Label
    Friend WithEvents cmbeTouch_parameters_stop_order_code As ComboBox
    Friend WithEvents lbleTouch_parameters_stop_order_code As Label
    Friend WithEvents tsmiPager As ToolStripMenuItem
    Friend WithEvents tsmiPager_groups As ToolStripMenuItem
    Friend WithEvents tsmiPager_pager As ToolStripMenuItem
    Friend WithEvents tabpPager_groups As TabPage
    Friend WithEvents tabpPager_pager As TabPage
    Friend WithEvents gpbPager_head As GroupBox
    Friend WithEvents picPager As PictureBox
    Friend WithEvents lblPager_head As Label
    Friend WithEvents gppPager As GroupBox
    ''' <summary>
    ''' Each pager belongs to a pager group, so this combo box picks from the groups kept in the
    ''' pager groups area.
    ''' </summary>
    Friend WithEvents cmbPager_pager_group As ComboBox
    Friend WithEvents lblPager_pager_id As Label
    Friend WithEvents txtPager_pager_id As TextBox
    Friend WithEvents txtPager_description As TextBox
    Friend WithEvents lblPager_description As Label
    Friend WithEvents lblPager_pager_group As Label
    Friend WithEvents dgvPager As DataGridView
    Friend WithEvents gpbPager_group_head As GroupBox
    Friend WithEvents picPager_group As PictureBox
    Friend WithEvents lblPager_group_head As Label
    Friend WithEvents gpbPager_group As GroupBox
    Friend WithEvents lblPager_group_id As Label
    Friend WithEvents txtPager_group_id As TextBox
    Friend WithEvents txtPager_group_description As TextBox
    Friend WithEvents lblPager_group_description As Label
    Friend WithEvents dgvPager_group As DataGridView
    ''' <summary>
    ''' Each area has its own set of update, edit, delete, save and cancel buttons.
    ''' </summary>
    Friend WithEvents btnPager_groups_update As Button
    Friend WithEvents btnPager_groups_edit As Button
    Friend WithEvents btnPager_groups_delete As Button
    Friend WithEvents btnPager_groups_save As Button
    Friend WithEvents btnPager_groups_cancel As Button
    Friend WithEvents btnPager_update As Button
    Friend WithEvents btnPager_edit As Button
    Friend WithEvents btnPager_delete As Button
    Friend WithEvents btnPager_save As Button
    Friend WithEvents btnPager_cancel As Button

#End Region

End Class
