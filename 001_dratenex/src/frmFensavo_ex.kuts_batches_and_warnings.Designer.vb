Partial Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

    Friend WithEvents gpbInput_kuts_new_material_prod_batch_prod_batch As GroupBox
    Friend WithEvents txtInput_kuts_new_material_prod_batch_prod_batch As TextBox
    Friend WithEvents picInput_kuts_new_material_prod_batch_prod_batch As PictureBox
    Friend WithEvents gpbInput_kuts_new_material_prod_batch_m_need As GroupBox
    Friend WithEvents lblInput_kuts_new_material_prod_batch_m_need As Label
    Friend WithEvents gpbInput_kuts_new_material_prod_batch_material As GroupBox
    Friend WithEvents lblInput_kuts_new_material_prod_batch_material As Label
    Friend WithEvents gpbInput_kuts_new_material_prod_batch_t_order As GroupBox
    Friend WithEvents lblInput_kuts_new_material_prod_batch_t_order As Label
    Friend WithEvents gpbInput_kuts_new_material_prod_batch_date As GroupBox
    Friend WithEvents lblInput_kuts_new_material_prod_batch_date As Label
    Friend WithEvents gpbInput_kuts_new_material_prod_batch_order As GroupBox
    Friend WithEvents lblInput_kuts_new_material_prod_batch_order As Label
    Friend WithEvents gpbInput_kuts_new_material_prod_batch_head As GroupBox
    Friend WithEvents picInput_kuts_new_material_prod_batch As PictureBox
    Friend WithEvents lblInput_kuts_new_material_prod_batch_head As Label
    Friend WithEvents btnInput_kuts_new_material_all_cancel As Button
    Friend WithEvents btnInput_kuts_new_material_melt_batch_cancel As Button
    Friend WithEvents btnInput_kuts_new_material_prod_batch_cancel As Button
    Friend WithEvents lblInput_kuts_new_material_melt_batch_prod_batch As GroupBox
    Friend WithEvents txtInput_kuts_new_material_melt_batch_prod_batch As TextBox
    Friend WithEvents picInput_kuts_new_material_melt_batch_prod_batch As PictureBox
    Friend WithEvents cbxProxy_settings_expect100continue As CheckBox
    Friend WithEvents lblProxy_settings_expect100continue As Label
    Friend WithEvents btnPalette_history_scroll_down As Button
    Friend WithEvents btnPalette_history_scroll_up As Button
    Friend WithEvents btnInput_kuts_list_scroll_down As Button
    Friend WithEvents btnInput_kuts_list_scroll_up As Button
    Friend WithEvents dgvInput_kuts_list As DataGridView
    Friend WithEvents lblEject_palette_latest_reading As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnRunConveyorOut As Button
    Friend WithEvents btnStepConvOut As Button

    Friend WithEvents btnRegister_palette_RunConvIn As Button
    Friend WithEvents btnRegister_palette_StepConvIn As Button

    Friend WithEvents tabShowWarnings As TabPage
    Friend WithEvents tmrUpdateWarnings As Timer
    Friend WithEvents dgvWarnings As DataGridView
    Friend WithEvents LoggedDate As DataGridViewTextBoxColumn
    Friend WithEvents LoggedObject As DataGridViewTextBoxColumn
    Friend WithEvents LoggedText As DataGridViewTextBoxColumn
    Friend WithEvents IsWarning As DataGridViewCheckBoxColumn
    Friend WithEvents IsError As DataGridViewCheckBoxColumn
    Friend WithEvents btnMarkPaletteAsOut As Button
    Friend WithEvents gpbInput_kuts_new_material_all_ScannedText As GroupBox
    Friend WithEvents txtInput_kuts_new_material_all_ScannedText As TextBox
    Friend WithEvents PictureBox1 As PictureBox

    Friend WithEvents gpbInput_kuts_new_material_all_scanned_text As GroupBox
    Friend WithEvents txtInput_kuts_new_material_all_scanned_text As TextBox
    Friend WithEvents picInput_kuts_new_material_all_scanned_text As PictureBox

End Class
