Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors

Partial Class frmTool_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents xtcMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpMain As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpProperty_group As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblpProperty_group As TableLayoutPanel
    Friend WithEvents gpProperty As DevExpress.XtraEditors.GroupControl
    Friend WithEvents xtpMachine_property As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcAvailable_tool_machine_property As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable_tool_machine_property As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents seProperty_order As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbeProperty_group_link As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents teProperty_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblProperty_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_group_link As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProperty_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProperty_save_as As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProperty_update As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProperty_edit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProperty_delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcProperty As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvProperty As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_property As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblpMachine_property As TableLayoutPanel
    Friend WithEvents gcSelected_tool_machine_property As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected_tool_machine_property As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAdd_selected_machine_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_selected_machine_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcpTool_machine_property As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblTool_machine_property_group As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool_machine_property_machine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSearch_tool_machine_property As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tblpMachine_property_search_selection As TableLayoutPanel
    Friend WithEvents cbeTool_machine_property_machine_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeTool_machine_property_group As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bgwLoad_machine_property_machine_and_group As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_available_and_selected_tool_machine_properties As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcpAvailable_machine_properties As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcpSelected_machine_properties As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnUpdate_tool_machine_setting_tool_type_property As SimpleButton
    Friend WithEvents gcTool_machine_setting_tool_type_property As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTool_machine_setting_tool_type_property As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcpTool_machine_setting_tool_type_property As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnShow_tool_machine_setting_tool_type_property As SimpleButton
    Friend WithEvents cbeTool_setting_tool_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbeTool_machine_setting_tool_id As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents teTool_machine_setting_machine_ids As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTool_machine_setting_machine_ids As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_setting_tool_type As DevExpress.XtraEditors.LabelControl
End Class
