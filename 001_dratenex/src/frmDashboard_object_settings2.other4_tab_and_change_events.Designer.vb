Partial Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblMachinePriorityWidth As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seShowMachinePriorityWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblShowMachinePriorityLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbShowMachinePriorityLocation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMachinePriorityRightBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceMachinePriorityLeftBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblMachinePriorityLeftRight As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcOther3_grid As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceGridShowColumnHeader As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblGridShowColumnHeaders As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbColor_when_no_production As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblColor_when_no_production As Label
    Friend WithEvents tabpOther4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ceUse_circle_color As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblUse_circle_color As DevExpress.XtraEditors.LabelControl

    Public Event update_position_and_size As update_position_and_sizeEventHandler
    Public Event splitter_value_changed As splitter_value_changedEventHandler
    Public Event show_header_changed As show_header_changedEventHandler
    Public Event borderless_changed As borderless_changedEventHandler
    Public Event header_text_changed As header_text_changedEventHandler
    Public Event header_font_changed As header_font_changedEventHandler
    Public Event header_text_color_changed As header_text_color_changedEventHandler
    Public Event limit_changed As limit_changedEventHandler
    Public Event default_color_changed As default_color_changedEventHandler
    Public Event text_font_changed As text_font_changedEventHandler
    Public Event update_label_position As update_label_positionEventHandler
    Public Event show_label_text As show_label_textEventHandler
    Public Event min_max_changed As min_max_changedEventHandler
    Public Event number_of_decimals_changed As number_of_decimals_changedEventHandler
End Class
