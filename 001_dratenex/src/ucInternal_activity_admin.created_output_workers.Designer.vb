Partial Class ucInternal_activity_admin
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents cbxOutput_on_create_action_list As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOutput_on_created_action_list As System.Windows.Forms.Label
    Friend WithEvents lblOutput_on_created_create_after As System.Windows.Forms.Label
    Friend WithEvents lblOutput_on_created_mail_address As System.Windows.Forms.Label
    Friend WithEvents lblOutput_on_created_mail_title As System.Windows.Forms.Label
    Friend WithEvents cbxOutput_on_create_enter_time As System.Windows.Forms.CheckBox
    Friend WithEvents tbxOutput_on_create_create_after As System.Windows.Forms.TextBox
    Friend WithEvents tbxOutput_on_create_mail_address As System.Windows.Forms.TextBox
    Friend WithEvents seQuantity_to_create_create As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents tbxOutput_on_create_mail_message As System.Windows.Forms.TextBox
    Friend WithEvents cmbOutput_on_create_create_activity As System.Windows.Forms.ComboBox
    Friend WithEvents lblOutput_on_created_mail_message As System.Windows.Forms.Label
    Friend WithEvents tbxOutput_on_create_mail_title As System.Windows.Forms.TextBox
    Friend WithEvents lblOutput_on_created_create_activity As System.Windows.Forms.Label
    Friend WithEvents lblMultiple_order_settings As System.Windows.Forms.Label
    Friend WithEvents lblOutput_on_ok_message_group As System.Windows.Forms.Label
    Friend WithEvents lblOutput_on_deviation_message_group As System.Windows.Forms.Label
    Friend WithEvents lblOutput_on_cancel_message_group As System.Windows.Forms.Label
    Friend WithEvents lblOutput_on_create_message_group As System.Windows.Forms.Label
    Friend WithEvents cmbOutput_on_ok_message_group As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbOutput_on_deviation_message_group As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbOutput_on_cancel_message_group As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbOutput_on_create_message_group As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbMultiple_order_settings As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSuppress_warning_inactive_part As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSuppress_warning_inactive_tool As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxSuppress_warning_inactive_tool As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbxSuppress_warning_inactive_part As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblUnique_activity As Label
    Friend WithEvents cbUnique As CheckBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents lblMaintenance_ID As Label
    Friend WithEvents lblShow_extra_desc_instead_of_pdf As Label
    Friend WithEvents txtMainenanceID As TextBox
    Friend WithEvents chkShowExtraDescriptionInsteadOfPDF As CheckBox
    Friend WithEvents chkIncludeQuestionsWithDeviations As CheckBox
    Friend WithEvents cbDelete_if_checklist_empty As CheckBox
    Friend WithEvents lblDelete_if_checklist_empty As Label
    Friend WithEvents cbOnly_once_per_order As CheckBox
    Friend WithEvents lblOnly_once_per_order As Label
    Friend WithEvents cbxUseMultipleChecklists As CheckBox
    Friend WithEvents lblUseMultipleChecklists As Label
    Friend WithEvents gbxUseMultipleChecklists As GroupBox
#Region "BackgrounWorker"

    Private WithEvents bgwLoad_types As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_schedules As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_rules As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_checklists As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_machines As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_parts As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_part_type As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_departments As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_categories As System.ComponentModel.BackgroundWorker

    Private WithEvents bgwload_zones As System.ComponentModel.BackgroundWorker

#End Region


End Class
