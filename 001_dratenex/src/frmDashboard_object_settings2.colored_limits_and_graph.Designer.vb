Partial Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tabpColored_limits As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcYellow_limit As DevExpress.XtraEditors.GroupControl
    Friend WithEvents seYellow_high As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seYellow_low As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblYellow_limit_high As System.Windows.Forms.Label
    Friend WithEvents lblYellow_limit_low As System.Windows.Forms.Label
    Friend WithEvents gcGreen_limit As DevExpress.XtraEditors.GroupControl
    Friend WithEvents seGreen_high As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seGreen_low As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblGreen_limit_high As System.Windows.Forms.Label
    Friend WithEvents lblGreen_limit_low As System.Windows.Forms.Label
    Friend WithEvents gcRed_limits As DevExpress.XtraEditors.GroupControl
    Friend WithEvents seRed_high As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seRed_low As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblRed_limit_high As System.Windows.Forms.Label
    Friend WithEvents lblRed_limit_low As System.Windows.Forms.Label
    Friend WithEvents gcOwn_value As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceShow_border As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblShow_border As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcMultiple_objects As DevExpress.XtraEditors.GroupControl
    Friend WithEvents seNr_in_height As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seNr_in_width As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblNr_in_height As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNr_in_width As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcGraph As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnChart_wizard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_layout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_object As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents timArrow_buttons As System.Windows.Forms.Timer
    Friend WithEvents gcShow_header As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblShow_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceShow_header As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcShow_text As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblShow_text As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceShow_text As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents timLabel_arrow_buttons As System.Windows.Forms.Timer
    Friend WithEvents gcMoving_text As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbMoving_text_color As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblText_color As System.Windows.Forms.Label
    Friend WithEvents lblChars_to_show As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seChars_to_show As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seOwn_value_number_of_decimals As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblOwn_value_number_of_decimals As System.Windows.Forms.Label
    Friend WithEvents tabpSpltText As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcBackground_color As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbBackground_color As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblBackground_color As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDont_save As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcExcel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblExcel_message As DevExpress.XtraEditors.LabelControl

End Class
